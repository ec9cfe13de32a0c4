Partial Class frmStart
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbCar = New System.Windows.Forms.ComboBox
        Me.txtLFSDir = New System.Windows.Forms.TextBox
        Me.cmdSelectLFSDir = New System.Windows.Forms.Button
        Me.Folder1 = New System.Windows.Forms.FolderBrowserDialog
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.chkGauges = New System.Windows.Forms.CheckBox
        Me.chkVALUEASPERCENTAGE = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkShowSplittimes = New System.Windows.Forms.CheckBox
        Me.chkShowLaptimes = New System.Windows.Forms.CheckBox
        Me.chkShowPosition = New System.Windows.Forms.CheckBox
        Me.chkShowLaps = New System.Windows.Forms.CheckBox
        Me.chkShowGear = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkSpeedNeedle = New System.Windows.Forms.CheckBox
        Me.chkSpeedGauge = New System.Windows.Forms.CheckBox
        Me.chkRPMGauge = New System.Windows.Forms.CheckBox
        Me.chkRPMNeedle = New System.Windows.Forms.CheckBox
        Me.chkBackround = New System.Windows.Forms.CheckBox
        Me.chkFuelGauge = New System.Windows.Forms.CheckBox
        Me.chkFuelNeedle = New System.Windows.Forms.CheckBox
        Me.chkTurboGauge = New System.Windows.Forms.CheckBox
        Me.chkTurboNeedle = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkShowTractioncontrollight = New System.Windows.Forms.CheckBox
        Me.chkShowFuelwarnlight = New System.Windows.Forms.CheckBox
        Me.chkShowPitlimiterlight = New System.Windows.Forms.CheckBox
        Me.chkShowShiftlight = New System.Windows.Forms.CheckBox
        Me.cmdStartRender = New System.Windows.Forms.Button
        Me.Group_BACKROUND = New System.Windows.Forms.GroupBox
        Me.txtBack_POS_X = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtBACK_POS_Y = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtBACK_WIDTH = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtBACK_HEIGHT = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Group_SPEED = New System.Windows.Forms.GroupBox
        Me.cmbSPEED_TYP = New System.Windows.Forms.ComboBox
        Me.cmbSPEED_DIRECTION = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtSPEED_MAX_ANGLE = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtSPEED_MIN_ANGLE = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtSPEED_MAX_VALUE = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtSPEED_MIN_VALUE = New System.Windows.Forms.TextBox
        Me.txtSPEED_POS_X = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtSPEED_POS_Y = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtSPEED_WIDTH = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtSPEED_HEIGHT = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Group_FONTSPEED = New System.Windows.Forms.GroupBox
        Me.cmdSpeedFontColor = New System.Windows.Forms.Button
        Me.Label72 = New System.Windows.Forms.Label
        Me.txtFONTSPEED_FONTCOLOR = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.txtFONTSPEED_FONTSIZE = New System.Windows.Forms.TextBox
        Me.txtFONTSPEED_POS_X = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.txtFONTSPEED_POS_Y = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.txtFONTSPEED_SCALE = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.txtFONTSPEED_FONTNAME = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Group_FONTRPM = New System.Windows.Forms.GroupBox
        Me.cmdFontShiftColor = New System.Windows.Forms.Button
        Me.cmdRPMFontColor = New System.Windows.Forms.Button
        Me.Label80 = New System.Windows.Forms.Label
        Me.txtFONTRPM_FONTSHIFTCOLOR = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.txtFONTRPM_FONTCOLOR = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.txtFONTRPM_FONTSIZE = New System.Windows.Forms.TextBox
        Me.txtFONTRPM_POS_X = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.txtFONTRPM_POS_Y = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.txtFONTRPM_SCALE = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.txtFONTRPM_FONTNAME = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Group_RPM = New System.Windows.Forms.GroupBox
        Me.cmbRPM_DIRECTION = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtRPM_MAX_ANGLE = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtRPM_MIN_ANGLE = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtRPM_MAX_VALUE = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtRPM_MIN_VALUE = New System.Windows.Forms.TextBox
        Me.txtRPM_POS_X = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtRPM_POS_Y = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtRPM_WIDTH = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtRPM_HEIGHT = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Group_FONTGEAR = New System.Windows.Forms.GroupBox
        Me.cmdGearFontColor = New System.Windows.Forms.Button
        Me.Label81 = New System.Windows.Forms.Label
        Me.txtFONTGEAR_FONTCOLOR = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.txtFONTGEAR_FONTSIZE = New System.Windows.Forms.TextBox
        Me.txtFONTGEAR_POS_X = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.txtFONTGEAR_POS_Y = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.txtFONTGEAR_SCALE = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.txtFONTGEAR_FONTNAME = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Group_GEAR = New System.Windows.Forms.GroupBox
        Me.cmbGEAR_DIRECTION = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtGEAR_MAX_ANGLE = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtGEAR_MIN_ANGLE = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtGEAR_MAX_VALUE = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtGEAR_MIN_VALUE = New System.Windows.Forms.TextBox
        Me.txtGEAR_POS_X = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtGEAR_POS_Y = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtGEAR_WIDTH = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtGEAR_HEIGHT = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Group_FONTFUEL = New System.Windows.Forms.GroupBox
        Me.cmdFuelFontColor = New System.Windows.Forms.Button
        Me.Label87 = New System.Windows.Forms.Label
        Me.txtFONTFUEL_FONTCOLOR = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.txtFONTFUEL_FONTSIZE = New System.Windows.Forms.TextBox
        Me.txtFONTFUEL_POS_X = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.txtFONTFUEL_POS_Y = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.txtFONTFUEL_SCALE = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.txtFONTFUEL_FONTNAME = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.Group_FUEL = New System.Windows.Forms.GroupBox
        Me.cmbFUEL_DIRECTION = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtFUEL_MAX_ANGLE = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtFUEL_MIN_ANGLE = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtFUEL_MAX_VALUE = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtFUEL_MIN_VALUE = New System.Windows.Forms.TextBox
        Me.txtFUEL_POS_X = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtFUEL_POS_Y = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtFUEL_WIDTH = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtFUEL_HEIGHT = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Group_TURBO = New System.Windows.Forms.GroupBox
        Me.cmbTURBO_DIRECTION = New System.Windows.Forms.ComboBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtTURBO_MAX_ANGLE = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtTURBO_MIN_ANGLE = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtTURBO_MAX_VALUE = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtTURBO_MIN_VALUE = New System.Windows.Forms.TextBox
        Me.txtTURBO_POS_X = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtTURBO_POS_Y = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtTURBO_WIDTH = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtTURBO_HEIGHT = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Group_FUELWARNLIGHT = New System.Windows.Forms.GroupBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.txtFUELWARN_VALUE = New System.Windows.Forms.TextBox
        Me.txtFUELWARN_POS_X = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.txtFUELWARN_POS_Y = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.txtFUELWARN_WIDTH = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.txtFUELWARN_HEIGHT = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Group_SHIFTLIGHT = New System.Windows.Forms.GroupBox
        Me.txtSHIFTLIGHT_POX_X = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtSHIFTLIGHT_POS_Y = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.txtSHIFTLIGHT_WIDTH = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.txtSHIFTLIGHT_HEIGHT = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Group_TRACTIONLIGHT = New System.Windows.Forms.GroupBox
        Me.txtTRACTIONLIGHT_POS_X = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.txtTRACTIONLIGHT_POS_Y = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtTRACTIONLIGHT_WIDTH = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtTRACTIONLIGHT_HEIGHT = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Group_PITLIGHT = New System.Windows.Forms.GroupBox
        Me.txtPITLIGHT_POS_X = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.txtPITLIGHT_POS_Y = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtPITLIGHT_WIDTH = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.txtPITLIGHT_HEIGHT = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Group_LAP = New System.Windows.Forms.GroupBox
        Me.cmdLapFontColor = New System.Windows.Forms.Button
        Me.Label99 = New System.Windows.Forms.Label
        Me.txtFONTLAP_FONTCOLOR = New System.Windows.Forms.TextBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.txtFONTLAP_FONTSIZE = New System.Windows.Forms.TextBox
        Me.txtFONTLAP_POS_X = New System.Windows.Forms.TextBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.txtFONTLAP_POS_Y = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.txtFONTLAP_SCALE = New System.Windows.Forms.TextBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.txtFONTLAP_FONTNAME = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Group_POSITION = New System.Windows.Forms.GroupBox
        Me.cmdPositionFontColor = New System.Windows.Forms.Button
        Me.Label93 = New System.Windows.Forms.Label
        Me.txtFONTPOSITION_FONTCOLOR = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.txtFONTPOSITION_FONTSIZE = New System.Windows.Forms.TextBox
        Me.txtFONTPOSITION_POS_X = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.txtFONTPOSITION_POS_Y = New System.Windows.Forms.TextBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.txtFONTPOSITION_SCALE = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.txtFONTPOSITION_FONTNAME = New System.Windows.Forms.TextBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Group_LAPTIME = New System.Windows.Forms.GroupBox
        Me.cmdLapTimeFontColor = New System.Windows.Forms.Button
        Me.Label111 = New System.Windows.Forms.Label
        Me.txtFONTLAPTIME_FONTCOLOR = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.txtFONTLAPTIME_FONTSIZE = New System.Windows.Forms.TextBox
        Me.txtFONTLAPTIME_POS_X = New System.Windows.Forms.TextBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.txtFONTLAPTIME_POS_Y = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.txtFONTLAPTIME_SCALE = New System.Windows.Forms.TextBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.txtFONTLAPTIME_FONTNAME = New System.Windows.Forms.TextBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.Group_SPLITTIME = New System.Windows.Forms.GroupBox
        Me.cmdSplitTimeFontColor = New System.Windows.Forms.Button
        Me.txtFONTSPLIT_POS_X_3 = New System.Windows.Forms.TextBox
        Me.txtFONTSPLIT_POS_Y_3 = New System.Windows.Forms.TextBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.txtFONTSPLIT_POS_X_2 = New System.Windows.Forms.TextBox
        Me.txtFONTSPLIT_POS_Y_2 = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.txtFONTSPLIT_FONTCOLOR = New System.Windows.Forms.TextBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.txtFONTSPLIT_FONTSIZE = New System.Windows.Forms.TextBox
        Me.txtFONTSPLIT_POS_X_1 = New System.Windows.Forms.TextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.txtFONTSPLIT_POS_Y_1 = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.txtFONTSPLIT_SCALE = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.txtFONTSPLIT_FONTNAME = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.cmdSpeichern = New System.Windows.Forms.Button
        Me.Color1 = New System.Windows.Forms.ColorDialog
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.cmdStopRender = New System.Windows.Forms.Button
        Me.scroll = New System.Windows.Forms.HScrollBar
        Me.txtDegree = New System.Windows.Forms.TextBox
        Me.cmdSetMin = New System.Windows.Forms.Button
        Me.cmdSetMax = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Group_BACKROUND.SuspendLayout()
        Me.Group_SPEED.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Group_FONTSPEED.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Group_FONTRPM.SuspendLayout()
        Me.Group_RPM.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Group_FONTGEAR.SuspendLayout()
        Me.Group_GEAR.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Group_FONTFUEL.SuspendLayout()
        Me.Group_FUEL.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Group_TURBO.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Group_FUELWARNLIGHT.SuspendLayout()
        Me.Group_SHIFTLIGHT.SuspendLayout()
        Me.Group_TRACTIONLIGHT.SuspendLayout()
        Me.Group_PITLIGHT.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Group_LAP.SuspendLayout()
        Me.Group_POSITION.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Group_LAPTIME.SuspendLayout()
        Me.Group_SPLITTIME.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbCar
        '
        Me.cmbCar.FormattingEnabled = True
        Me.cmbCar.Location = New System.Drawing.Point(215, 10)
        Me.cmbCar.Name = "cmbCar"
        Me.cmbCar.Size = New System.Drawing.Size(94, 21)
        Me.cmbCar.Sorted = True
        Me.cmbCar.TabIndex = 24
        '
        'txtLFSDir
        '
        Me.txtLFSDir.Location = New System.Drawing.Point(4, 10)
        Me.txtLFSDir.Name = "txtLFSDir"
        Me.txtLFSDir.Size = New System.Drawing.Size(174, 20)
        Me.txtLFSDir.TabIndex = 25
        '
        'cmdSelectLFSDir
        '
        Me.cmdSelectLFSDir.Location = New System.Drawing.Point(179, 10)
        Me.cmdSelectLFSDir.Name = "cmdSelectLFSDir"
        Me.cmdSelectLFSDir.Size = New System.Drawing.Size(24, 20)
        Me.cmdSelectLFSDir.TabIndex = 26
        Me.cmdSelectLFSDir.Text = "..."
        Me.cmdSelectLFSDir.UseVisualStyleBackColor = True
        '
        'Folder1
        '
        Me.Folder1.Description = "Please select your LFS Folder"
        Me.Folder1.ShowNewFolderButton = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(337, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(89, 76)
        Me.PictureBox1.TabIndex = 27
        Me.PictureBox1.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkGauges)
        Me.GroupBox4.Controls.Add(Me.chkVALUEASPERCENTAGE)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 46)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(156, 68)
        Me.GroupBox4.TabIndex = 28
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Things to show"
        '
        'chkGauges
        '
        Me.chkGauges.AutoSize = True
        Me.chkGauges.Location = New System.Drawing.Point(4, 42)
        Me.chkGauges.Name = "chkGauges"
        Me.chkGauges.Size = New System.Drawing.Size(104, 17)
        Me.chkGauges.TabIndex = 28
        Me.chkGauges.Text = "Gauges enabled"
        Me.chkGauges.UseVisualStyleBackColor = True
        '
        'chkVALUEASPERCENTAGE
        '
        Me.chkVALUEASPERCENTAGE.AutoSize = True
        Me.chkVALUEASPERCENTAGE.Location = New System.Drawing.Point(4, 19)
        Me.chkVALUEASPERCENTAGE.Name = "chkVALUEASPERCENTAGE"
        Me.chkVALUEASPERCENTAGE.Size = New System.Drawing.Size(130, 17)
        Me.chkVALUEASPERCENTAGE.TabIndex = 24
        Me.chkVALUEASPERCENTAGE.Text = "Values as Percentage"
        Me.chkVALUEASPERCENTAGE.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkShowSplittimes)
        Me.GroupBox3.Controls.Add(Me.chkShowLaptimes)
        Me.GroupBox3.Controls.Add(Me.chkShowPosition)
        Me.GroupBox3.Controls.Add(Me.chkShowLaps)
        Me.GroupBox3.Location = New System.Drawing.Point(468, 120)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(85, 146)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Others"
        '
        'chkShowSplittimes
        '
        Me.chkShowSplittimes.AutoSize = True
        Me.chkShowSplittimes.Location = New System.Drawing.Point(6, 44)
        Me.chkShowSplittimes.Name = "chkShowSplittimes"
        Me.chkShowSplittimes.Size = New System.Drawing.Size(70, 17)
        Me.chkShowSplittimes.TabIndex = 8
        Me.chkShowSplittimes.Text = "Splittimes"
        Me.chkShowSplittimes.UseVisualStyleBackColor = True
        '
        'chkShowLaptimes
        '
        Me.chkShowLaptimes.AutoSize = True
        Me.chkShowLaptimes.Location = New System.Drawing.Point(6, 67)
        Me.chkShowLaptimes.Name = "chkShowLaptimes"
        Me.chkShowLaptimes.Size = New System.Drawing.Size(68, 17)
        Me.chkShowLaptimes.TabIndex = 10
        Me.chkShowLaptimes.Text = "Laptimes"
        Me.chkShowLaptimes.UseVisualStyleBackColor = True
        '
        'chkShowPosition
        '
        Me.chkShowPosition.AutoSize = True
        Me.chkShowPosition.Location = New System.Drawing.Point(6, 90)
        Me.chkShowPosition.Name = "chkShowPosition"
        Me.chkShowPosition.Size = New System.Drawing.Size(63, 17)
        Me.chkShowPosition.TabIndex = 14
        Me.chkShowPosition.Text = "Position"
        Me.chkShowPosition.UseVisualStyleBackColor = True
        '
        'chkShowLaps
        '
        Me.chkShowLaps.AutoSize = True
        Me.chkShowLaps.Location = New System.Drawing.Point(6, 113)
        Me.chkShowLaps.Name = "chkShowLaps"
        Me.chkShowLaps.Size = New System.Drawing.Size(49, 17)
        Me.chkShowLaps.TabIndex = 15
        Me.chkShowLaps.Text = "Laps"
        Me.chkShowLaps.UseVisualStyleBackColor = True
        '
        'chkShowGear
        '
        Me.chkShowGear.AutoSize = True
        Me.chkShowGear.Location = New System.Drawing.Point(256, 44)
        Me.chkShowGear.Name = "chkShowGear"
        Me.chkShowGear.Size = New System.Drawing.Size(49, 17)
        Me.chkShowGear.TabIndex = 16
        Me.chkShowGear.Text = "Gear"
        Me.chkShowGear.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkSpeedNeedle)
        Me.GroupBox2.Controls.Add(Me.chkShowGear)
        Me.GroupBox2.Controls.Add(Me.chkSpeedGauge)
        Me.GroupBox2.Controls.Add(Me.chkRPMGauge)
        Me.GroupBox2.Controls.Add(Me.chkRPMNeedle)
        Me.GroupBox2.Controls.Add(Me.chkBackround)
        Me.GroupBox2.Controls.Add(Me.chkFuelGauge)
        Me.GroupBox2.Controls.Add(Me.chkFuelNeedle)
        Me.GroupBox2.Controls.Add(Me.chkTurboGauge)
        Me.GroupBox2.Controls.Add(Me.chkTurboNeedle)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 120)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(327, 146)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Gauges"
        '
        'chkSpeedNeedle
        '
        Me.chkSpeedNeedle.AutoSize = True
        Me.chkSpeedNeedle.Location = New System.Drawing.Point(128, 44)
        Me.chkSpeedNeedle.Name = "chkSpeedNeedle"
        Me.chkSpeedNeedle.Size = New System.Drawing.Size(94, 17)
        Me.chkSpeedNeedle.TabIndex = 1
        Me.chkSpeedNeedle.Text = "Speed Needle"
        Me.chkSpeedNeedle.UseVisualStyleBackColor = True
        '
        'chkSpeedGauge
        '
        Me.chkSpeedGauge.AutoSize = True
        Me.chkSpeedGauge.Location = New System.Drawing.Point(6, 44)
        Me.chkSpeedGauge.Name = "chkSpeedGauge"
        Me.chkSpeedGauge.Size = New System.Drawing.Size(92, 17)
        Me.chkSpeedGauge.TabIndex = 0
        Me.chkSpeedGauge.Text = "Speed Gauge"
        Me.chkSpeedGauge.UseVisualStyleBackColor = True
        '
        'chkRPMGauge
        '
        Me.chkRPMGauge.AutoSize = True
        Me.chkRPMGauge.Location = New System.Drawing.Point(6, 67)
        Me.chkRPMGauge.Name = "chkRPMGauge"
        Me.chkRPMGauge.Size = New System.Drawing.Size(83, 17)
        Me.chkRPMGauge.TabIndex = 2
        Me.chkRPMGauge.Text = "RPM gauge"
        Me.chkRPMGauge.UseVisualStyleBackColor = True
        '
        'chkRPMNeedle
        '
        Me.chkRPMNeedle.AutoSize = True
        Me.chkRPMNeedle.Location = New System.Drawing.Point(128, 67)
        Me.chkRPMNeedle.Name = "chkRPMNeedle"
        Me.chkRPMNeedle.Size = New System.Drawing.Size(87, 17)
        Me.chkRPMNeedle.TabIndex = 3
        Me.chkRPMNeedle.Text = "RPM Needle"
        Me.chkRPMNeedle.UseVisualStyleBackColor = True
        '
        'chkBackround
        '
        Me.chkBackround.AutoSize = True
        Me.chkBackround.Location = New System.Drawing.Point(6, 21)
        Me.chkBackround.Name = "chkBackround"
        Me.chkBackround.Size = New System.Drawing.Size(84, 17)
        Me.chkBackround.TabIndex = 13
        Me.chkBackround.Text = "Background"
        Me.chkBackround.UseVisualStyleBackColor = True
        '
        'chkFuelGauge
        '
        Me.chkFuelGauge.AutoSize = True
        Me.chkFuelGauge.Location = New System.Drawing.Point(6, 90)
        Me.chkFuelGauge.Name = "chkFuelGauge"
        Me.chkFuelGauge.Size = New System.Drawing.Size(81, 17)
        Me.chkFuelGauge.TabIndex = 4
        Me.chkFuelGauge.Text = "Fuel Gauge"
        Me.chkFuelGauge.UseVisualStyleBackColor = True
        '
        'chkFuelNeedle
        '
        Me.chkFuelNeedle.AutoSize = True
        Me.chkFuelNeedle.Location = New System.Drawing.Point(128, 90)
        Me.chkFuelNeedle.Name = "chkFuelNeedle"
        Me.chkFuelNeedle.Size = New System.Drawing.Size(83, 17)
        Me.chkFuelNeedle.TabIndex = 5
        Me.chkFuelNeedle.Text = "Fuel Needle"
        Me.chkFuelNeedle.UseVisualStyleBackColor = True
        '
        'chkTurboGauge
        '
        Me.chkTurboGauge.AutoSize = True
        Me.chkTurboGauge.Location = New System.Drawing.Point(6, 113)
        Me.chkTurboGauge.Name = "chkTurboGauge"
        Me.chkTurboGauge.Size = New System.Drawing.Size(89, 17)
        Me.chkTurboGauge.TabIndex = 6
        Me.chkTurboGauge.Text = "Turbo Gauge"
        Me.chkTurboGauge.UseVisualStyleBackColor = True
        '
        'chkTurboNeedle
        '
        Me.chkTurboNeedle.AutoSize = True
        Me.chkTurboNeedle.Location = New System.Drawing.Point(128, 113)
        Me.chkTurboNeedle.Name = "chkTurboNeedle"
        Me.chkTurboNeedle.Size = New System.Drawing.Size(91, 17)
        Me.chkTurboNeedle.TabIndex = 7
        Me.chkTurboNeedle.Text = "Turbo Needle"
        Me.chkTurboNeedle.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkShowTractioncontrollight)
        Me.GroupBox1.Controls.Add(Me.chkShowFuelwarnlight)
        Me.GroupBox1.Controls.Add(Me.chkShowPitlimiterlight)
        Me.GroupBox1.Controls.Add(Me.chkShowShiftlight)
        Me.GroupBox1.Location = New System.Drawing.Point(337, 120)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(128, 146)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Lights"
        '
        'chkShowTractioncontrollight
        '
        Me.chkShowTractioncontrollight.AutoSize = True
        Me.chkShowTractioncontrollight.Location = New System.Drawing.Point(6, 113)
        Me.chkShowTractioncontrollight.Name = "chkShowTractioncontrollight"
        Me.chkShowTractioncontrollight.Size = New System.Drawing.Size(113, 17)
        Me.chkShowTractioncontrollight.TabIndex = 20
        Me.chkShowTractioncontrollight.Text = "TRACTIONLIGHT"
        Me.chkShowTractioncontrollight.UseVisualStyleBackColor = True
        '
        'chkShowFuelwarnlight
        '
        Me.chkShowFuelwarnlight.AutoSize = True
        Me.chkShowFuelwarnlight.Location = New System.Drawing.Point(6, 44)
        Me.chkShowFuelwarnlight.Name = "chkShowFuelwarnlight"
        Me.chkShowFuelwarnlight.Size = New System.Drawing.Size(119, 17)
        Me.chkShowFuelwarnlight.TabIndex = 17
        Me.chkShowFuelwarnlight.Text = "FUELWARNLIGHT"
        Me.chkShowFuelwarnlight.UseVisualStyleBackColor = True
        '
        'chkShowPitlimiterlight
        '
        Me.chkShowPitlimiterlight.AutoSize = True
        Me.chkShowPitlimiterlight.Location = New System.Drawing.Point(6, 90)
        Me.chkShowPitlimiterlight.Name = "chkShowPitlimiterlight"
        Me.chkShowPitlimiterlight.Size = New System.Drawing.Size(75, 17)
        Me.chkShowPitlimiterlight.TabIndex = 19
        Me.chkShowPitlimiterlight.Text = "PITLIGHT"
        Me.chkShowPitlimiterlight.UseVisualStyleBackColor = True
        '
        'chkShowShiftlight
        '
        Me.chkShowShiftlight.AutoSize = True
        Me.chkShowShiftlight.Location = New System.Drawing.Point(6, 67)
        Me.chkShowShiftlight.Name = "chkShowShiftlight"
        Me.chkShowShiftlight.Size = New System.Drawing.Size(89, 17)
        Me.chkShowShiftlight.TabIndex = 18
        Me.chkShowShiftlight.Text = "SHIFTLIGHT"
        Me.chkShowShiftlight.UseVisualStyleBackColor = True
        '
        'cmdStartRender
        '
        Me.cmdStartRender.Location = New System.Drawing.Point(453, 7)
        Me.cmdStartRender.Name = "cmdStartRender"
        Me.cmdStartRender.Size = New System.Drawing.Size(84, 24)
        Me.cmdStartRender.TabIndex = 29
        Me.cmdStartRender.Text = "Start Render"
        Me.cmdStartRender.UseVisualStyleBackColor = True
        '
        'Group_BACKROUND
        '
        Me.Group_BACKROUND.BackColor = System.Drawing.Color.Transparent
        Me.Group_BACKROUND.Controls.Add(Me.txtBack_POS_X)
        Me.Group_BACKROUND.Controls.Add(Me.Label4)
        Me.Group_BACKROUND.Controls.Add(Me.txtBACK_POS_Y)
        Me.Group_BACKROUND.Controls.Add(Me.Label3)
        Me.Group_BACKROUND.Controls.Add(Me.txtBACK_WIDTH)
        Me.Group_BACKROUND.Controls.Add(Me.Label2)
        Me.Group_BACKROUND.Controls.Add(Me.txtBACK_HEIGHT)
        Me.Group_BACKROUND.Controls.Add(Me.Label1)
        Me.Group_BACKROUND.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_BACKROUND.Location = New System.Drawing.Point(6, 6)
        Me.Group_BACKROUND.Name = "Group_BACKROUND"
        Me.Group_BACKROUND.Size = New System.Drawing.Size(167, 146)
        Me.Group_BACKROUND.TabIndex = 38
        Me.Group_BACKROUND.TabStop = False
        Me.Group_BACKROUND.Text = "BACKROUND"
        '
        'txtBack_POS_X
        '
        Me.txtBack_POS_X.Location = New System.Drawing.Point(78, 23)
        Me.txtBack_POS_X.Name = "txtBack_POS_X"
        Me.txtBack_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtBack_POS_X.TabIndex = 30
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Height_Scale"
        '
        'txtBACK_POS_Y
        '
        Me.txtBACK_POS_Y.Location = New System.Drawing.Point(78, 49)
        Me.txtBACK_POS_Y.Name = "txtBACK_POS_Y"
        Me.txtBACK_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtBACK_POS_Y.TabIndex = 31
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Width_Scale"
        '
        'txtBACK_WIDTH
        '
        Me.txtBACK_WIDTH.Location = New System.Drawing.Point(78, 75)
        Me.txtBACK_WIDTH.Name = "txtBACK_WIDTH"
        Me.txtBACK_WIDTH.Size = New System.Drawing.Size(80, 20)
        Me.txtBACK_WIDTH.TabIndex = 32
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Pos_Y"
        '
        'txtBACK_HEIGHT
        '
        Me.txtBACK_HEIGHT.Location = New System.Drawing.Point(78, 101)
        Me.txtBACK_HEIGHT.Name = "txtBACK_HEIGHT"
        Me.txtBACK_HEIGHT.Size = New System.Drawing.Size(80, 20)
        Me.txtBACK_HEIGHT.TabIndex = 33
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Pos_X"
        '
        'Group_SPEED
        '
        Me.Group_SPEED.BackColor = System.Drawing.Color.Transparent
        Me.Group_SPEED.Controls.Add(Me.cmbSPEED_TYP)
        Me.Group_SPEED.Controls.Add(Me.cmbSPEED_DIRECTION)
        Me.Group_SPEED.Controls.Add(Me.Label14)
        Me.Group_SPEED.Controls.Add(Me.Label13)
        Me.Group_SPEED.Controls.Add(Me.Label12)
        Me.Group_SPEED.Controls.Add(Me.txtSPEED_MAX_ANGLE)
        Me.Group_SPEED.Controls.Add(Me.Label11)
        Me.Group_SPEED.Controls.Add(Me.txtSPEED_MIN_ANGLE)
        Me.Group_SPEED.Controls.Add(Me.Label10)
        Me.Group_SPEED.Controls.Add(Me.txtSPEED_MAX_VALUE)
        Me.Group_SPEED.Controls.Add(Me.Label9)
        Me.Group_SPEED.Controls.Add(Me.txtSPEED_MIN_VALUE)
        Me.Group_SPEED.Controls.Add(Me.txtSPEED_POS_X)
        Me.Group_SPEED.Controls.Add(Me.Label5)
        Me.Group_SPEED.Controls.Add(Me.txtSPEED_POS_Y)
        Me.Group_SPEED.Controls.Add(Me.Label6)
        Me.Group_SPEED.Controls.Add(Me.txtSPEED_WIDTH)
        Me.Group_SPEED.Controls.Add(Me.Label7)
        Me.Group_SPEED.Controls.Add(Me.txtSPEED_HEIGHT)
        Me.Group_SPEED.Controls.Add(Me.Label8)
        Me.Group_SPEED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_SPEED.Location = New System.Drawing.Point(6, 6)
        Me.Group_SPEED.Name = "Group_SPEED"
        Me.Group_SPEED.Size = New System.Drawing.Size(167, 290)
        Me.Group_SPEED.TabIndex = 39
        Me.Group_SPEED.TabStop = False
        Me.Group_SPEED.Text = "SPEED"
        '
        'cmbSPEED_TYP
        '
        Me.cmbSPEED_TYP.FormattingEnabled = True
        Me.cmbSPEED_TYP.Location = New System.Drawing.Point(66, 257)
        Me.cmbSPEED_TYP.Name = "cmbSPEED_TYP"
        Me.cmbSPEED_TYP.Size = New System.Drawing.Size(92, 21)
        Me.cmbSPEED_TYP.TabIndex = 50
        '
        'cmbSPEED_DIRECTION
        '
        Me.cmbSPEED_DIRECTION.FormattingEnabled = True
        Me.cmbSPEED_DIRECTION.Location = New System.Drawing.Point(59, 231)
        Me.cmbSPEED_DIRECTION.Name = "cmbSPEED_DIRECTION"
        Me.cmbSPEED_DIRECTION.Size = New System.Drawing.Size(99, 21)
        Me.cmbSPEED_DIRECTION.TabIndex = 45
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(5, 260)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 13)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "typ"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 234)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 47
        Me.Label13.Text = "direction"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 208)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 13)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "max angle"
        '
        'txtSPEED_MAX_ANGLE
        '
        Me.txtSPEED_MAX_ANGLE.Location = New System.Drawing.Point(78, 205)
        Me.txtSPEED_MAX_ANGLE.Name = "txtSPEED_MAX_ANGLE"
        Me.txtSPEED_MAX_ANGLE.Size = New System.Drawing.Size(80, 20)
        Me.txtSPEED_MAX_ANGLE.TabIndex = 44
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 182)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 13)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "min angle"
        '
        'txtSPEED_MIN_ANGLE
        '
        Me.txtSPEED_MIN_ANGLE.Location = New System.Drawing.Point(78, 179)
        Me.txtSPEED_MIN_ANGLE.Name = "txtSPEED_MIN_ANGLE"
        Me.txtSPEED_MIN_ANGLE.Size = New System.Drawing.Size(80, 20)
        Me.txtSPEED_MIN_ANGLE.TabIndex = 42
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 156)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 13)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "max value"
        '
        'txtSPEED_MAX_VALUE
        '
        Me.txtSPEED_MAX_VALUE.Location = New System.Drawing.Point(78, 153)
        Me.txtSPEED_MAX_VALUE.Name = "txtSPEED_MAX_VALUE"
        Me.txtSPEED_MAX_VALUE.Size = New System.Drawing.Size(80, 20)
        Me.txtSPEED_MAX_VALUE.TabIndex = 40
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 130)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "min value"
        '
        'txtSPEED_MIN_VALUE
        '
        Me.txtSPEED_MIN_VALUE.Location = New System.Drawing.Point(78, 127)
        Me.txtSPEED_MIN_VALUE.Name = "txtSPEED_MIN_VALUE"
        Me.txtSPEED_MIN_VALUE.Size = New System.Drawing.Size(80, 20)
        Me.txtSPEED_MIN_VALUE.TabIndex = 38
        '
        'txtSPEED_POS_X
        '
        Me.txtSPEED_POS_X.Location = New System.Drawing.Point(78, 23)
        Me.txtSPEED_POS_X.Name = "txtSPEED_POS_X"
        Me.txtSPEED_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtSPEED_POS_X.TabIndex = 30
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "Height_Scale"
        '
        'txtSPEED_POS_Y
        '
        Me.txtSPEED_POS_Y.Location = New System.Drawing.Point(78, 49)
        Me.txtSPEED_POS_Y.Name = "txtSPEED_POS_Y"
        Me.txtSPEED_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtSPEED_POS_Y.TabIndex = 31
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Width_Scale"
        '
        'txtSPEED_WIDTH
        '
        Me.txtSPEED_WIDTH.Location = New System.Drawing.Point(78, 75)
        Me.txtSPEED_WIDTH.Name = "txtSPEED_WIDTH"
        Me.txtSPEED_WIDTH.Size = New System.Drawing.Size(80, 20)
        Me.txtSPEED_WIDTH.TabIndex = 32
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Pos_Y"
        '
        'txtSPEED_HEIGHT
        '
        Me.txtSPEED_HEIGHT.Location = New System.Drawing.Point(78, 101)
        Me.txtSPEED_HEIGHT.Name = "txtSPEED_HEIGHT"
        Me.txtSPEED_HEIGHT.Size = New System.Drawing.Size(80, 20)
        Me.txtSPEED_HEIGHT.TabIndex = 33
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Pos_X"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Location = New System.Drawing.Point(4, 272)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(549, 341)
        Me.TabControl1.TabIndex = 47
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage9.Controls.Add(Me.Group_BACKROUND)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(541, 315)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Background"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Group_FONTSPEED)
        Me.TabPage1.Controls.Add(Me.Group_SPEED)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(541, 315)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Speed"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Group_FONTSPEED
        '
        Me.Group_FONTSPEED.BackColor = System.Drawing.Color.Transparent
        Me.Group_FONTSPEED.Controls.Add(Me.cmdSpeedFontColor)
        Me.Group_FONTSPEED.Controls.Add(Me.Label72)
        Me.Group_FONTSPEED.Controls.Add(Me.txtFONTSPEED_FONTCOLOR)
        Me.Group_FONTSPEED.Controls.Add(Me.Label73)
        Me.Group_FONTSPEED.Controls.Add(Me.txtFONTSPEED_FONTSIZE)
        Me.Group_FONTSPEED.Controls.Add(Me.txtFONTSPEED_POS_X)
        Me.Group_FONTSPEED.Controls.Add(Me.Label74)
        Me.Group_FONTSPEED.Controls.Add(Me.txtFONTSPEED_POS_Y)
        Me.Group_FONTSPEED.Controls.Add(Me.Label75)
        Me.Group_FONTSPEED.Controls.Add(Me.txtFONTSPEED_SCALE)
        Me.Group_FONTSPEED.Controls.Add(Me.Label76)
        Me.Group_FONTSPEED.Controls.Add(Me.txtFONTSPEED_FONTNAME)
        Me.Group_FONTSPEED.Controls.Add(Me.Label77)
        Me.Group_FONTSPEED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_FONTSPEED.Location = New System.Drawing.Point(179, 6)
        Me.Group_FONTSPEED.Name = "Group_FONTSPEED"
        Me.Group_FONTSPEED.Size = New System.Drawing.Size(262, 290)
        Me.Group_FONTSPEED.TabIndex = 40
        Me.Group_FONTSPEED.TabStop = False
        Me.Group_FONTSPEED.Text = "Font SPEED"
        '
        'cmdSpeedFontColor
        '
        Me.cmdSpeedFontColor.Location = New System.Drawing.Point(170, 153)
        Me.cmdSpeedFontColor.Name = "cmdSpeedFontColor"
        Me.cmdSpeedFontColor.Size = New System.Drawing.Size(24, 20)
        Me.cmdSpeedFontColor.TabIndex = 45
        Me.cmdSpeedFontColor.Text = "..."
        Me.cmdSpeedFontColor.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(6, 156)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(55, 13)
        Me.Label72.TabIndex = 41
        Me.Label72.Text = "Font Color"
        '
        'txtFONTSPEED_FONTCOLOR
        '
        Me.txtFONTSPEED_FONTCOLOR.Location = New System.Drawing.Point(88, 153)
        Me.txtFONTSPEED_FONTCOLOR.Name = "txtFONTSPEED_FONTCOLOR"
        Me.txtFONTSPEED_FONTCOLOR.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTSPEED_FONTCOLOR.TabIndex = 40
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(6, 130)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(51, 13)
        Me.Label73.TabIndex = 39
        Me.Label73.Text = "Font Size"
        '
        'txtFONTSPEED_FONTSIZE
        '
        Me.txtFONTSPEED_FONTSIZE.Location = New System.Drawing.Point(88, 127)
        Me.txtFONTSPEED_FONTSIZE.Name = "txtFONTSPEED_FONTSIZE"
        Me.txtFONTSPEED_FONTSIZE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTSPEED_FONTSIZE.TabIndex = 38
        '
        'txtFONTSPEED_POS_X
        '
        Me.txtFONTSPEED_POS_X.Location = New System.Drawing.Point(88, 23)
        Me.txtFONTSPEED_POS_X.Name = "txtFONTSPEED_POS_X"
        Me.txtFONTSPEED_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTSPEED_POS_X.TabIndex = 30
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(6, 104)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(59, 13)
        Me.Label74.TabIndex = 37
        Me.Label74.Text = "Font Name"
        '
        'txtFONTSPEED_POS_Y
        '
        Me.txtFONTSPEED_POS_Y.Location = New System.Drawing.Point(88, 49)
        Me.txtFONTSPEED_POS_Y.Name = "txtFONTSPEED_POS_Y"
        Me.txtFONTSPEED_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTSPEED_POS_Y.TabIndex = 31
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(6, 78)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(34, 13)
        Me.Label75.TabIndex = 36
        Me.Label75.Text = "Scale"
        '
        'txtFONTSPEED_SCALE
        '
        Me.txtFONTSPEED_SCALE.Location = New System.Drawing.Point(88, 75)
        Me.txtFONTSPEED_SCALE.Name = "txtFONTSPEED_SCALE"
        Me.txtFONTSPEED_SCALE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTSPEED_SCALE.TabIndex = 32
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(6, 52)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(38, 13)
        Me.Label76.TabIndex = 35
        Me.Label76.Text = "Pos_Y"
        '
        'txtFONTSPEED_FONTNAME
        '
        Me.txtFONTSPEED_FONTNAME.Location = New System.Drawing.Point(88, 101)
        Me.txtFONTSPEED_FONTNAME.Name = "txtFONTSPEED_FONTNAME"
        Me.txtFONTSPEED_FONTNAME.Size = New System.Drawing.Size(166, 20)
        Me.txtFONTSPEED_FONTNAME.TabIndex = 33
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(6, 26)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(38, 13)
        Me.Label77.TabIndex = 34
        Me.Label77.Text = "Pos_X"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Group_FONTRPM)
        Me.TabPage2.Controls.Add(Me.Group_RPM)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(541, 315)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "RPM"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Group_FONTRPM
        '
        Me.Group_FONTRPM.BackColor = System.Drawing.Color.Transparent
        Me.Group_FONTRPM.Controls.Add(Me.cmdFontShiftColor)
        Me.Group_FONTRPM.Controls.Add(Me.cmdRPMFontColor)
        Me.Group_FONTRPM.Controls.Add(Me.Label80)
        Me.Group_FONTRPM.Controls.Add(Me.txtFONTRPM_FONTSHIFTCOLOR)
        Me.Group_FONTRPM.Controls.Add(Me.Label68)
        Me.Group_FONTRPM.Controls.Add(Me.txtFONTRPM_FONTCOLOR)
        Me.Group_FONTRPM.Controls.Add(Me.Label69)
        Me.Group_FONTRPM.Controls.Add(Me.txtFONTRPM_FONTSIZE)
        Me.Group_FONTRPM.Controls.Add(Me.txtFONTRPM_POS_X)
        Me.Group_FONTRPM.Controls.Add(Me.Label70)
        Me.Group_FONTRPM.Controls.Add(Me.txtFONTRPM_POS_Y)
        Me.Group_FONTRPM.Controls.Add(Me.Label71)
        Me.Group_FONTRPM.Controls.Add(Me.txtFONTRPM_SCALE)
        Me.Group_FONTRPM.Controls.Add(Me.Label78)
        Me.Group_FONTRPM.Controls.Add(Me.txtFONTRPM_FONTNAME)
        Me.Group_FONTRPM.Controls.Add(Me.Label79)
        Me.Group_FONTRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_FONTRPM.Location = New System.Drawing.Point(179, 6)
        Me.Group_FONTRPM.Name = "Group_FONTRPM"
        Me.Group_FONTRPM.Size = New System.Drawing.Size(262, 290)
        Me.Group_FONTRPM.TabIndex = 42
        Me.Group_FONTRPM.TabStop = False
        Me.Group_FONTRPM.Text = "Font RPM"
        '
        'cmdFontShiftColor
        '
        Me.cmdFontShiftColor.Location = New System.Drawing.Point(168, 179)
        Me.cmdFontShiftColor.Name = "cmdFontShiftColor"
        Me.cmdFontShiftColor.Size = New System.Drawing.Size(24, 20)
        Me.cmdFontShiftColor.TabIndex = 45
        Me.cmdFontShiftColor.Text = "..."
        Me.cmdFontShiftColor.UseVisualStyleBackColor = True
        '
        'cmdRPMFontColor
        '
        Me.cmdRPMFontColor.Location = New System.Drawing.Point(168, 153)
        Me.cmdRPMFontColor.Name = "cmdRPMFontColor"
        Me.cmdRPMFontColor.Size = New System.Drawing.Size(24, 20)
        Me.cmdRPMFontColor.TabIndex = 44
        Me.cmdRPMFontColor.Text = "..."
        Me.cmdRPMFontColor.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(6, 182)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(75, 13)
        Me.Label80.TabIndex = 43
        Me.Label80.Text = "Font Shiftcolor"
        '
        'txtFONTRPM_FONTSHIFTCOLOR
        '
        Me.txtFONTRPM_FONTSHIFTCOLOR.Location = New System.Drawing.Point(88, 179)
        Me.txtFONTRPM_FONTSHIFTCOLOR.Name = "txtFONTRPM_FONTSHIFTCOLOR"
        Me.txtFONTRPM_FONTSHIFTCOLOR.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTRPM_FONTSHIFTCOLOR.TabIndex = 42
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 156)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(55, 13)
        Me.Label68.TabIndex = 41
        Me.Label68.Text = "Font Color"
        '
        'txtFONTRPM_FONTCOLOR
        '
        Me.txtFONTRPM_FONTCOLOR.Location = New System.Drawing.Point(88, 153)
        Me.txtFONTRPM_FONTCOLOR.Name = "txtFONTRPM_FONTCOLOR"
        Me.txtFONTRPM_FONTCOLOR.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTRPM_FONTCOLOR.TabIndex = 40
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(6, 130)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(51, 13)
        Me.Label69.TabIndex = 39
        Me.Label69.Text = "Font Size"
        '
        'txtFONTRPM_FONTSIZE
        '
        Me.txtFONTRPM_FONTSIZE.Location = New System.Drawing.Point(88, 127)
        Me.txtFONTRPM_FONTSIZE.Name = "txtFONTRPM_FONTSIZE"
        Me.txtFONTRPM_FONTSIZE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTRPM_FONTSIZE.TabIndex = 38
        '
        'txtFONTRPM_POS_X
        '
        Me.txtFONTRPM_POS_X.Location = New System.Drawing.Point(88, 23)
        Me.txtFONTRPM_POS_X.Name = "txtFONTRPM_POS_X"
        Me.txtFONTRPM_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTRPM_POS_X.TabIndex = 30
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(6, 104)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(59, 13)
        Me.Label70.TabIndex = 37
        Me.Label70.Text = "Font Name"
        '
        'txtFONTRPM_POS_Y
        '
        Me.txtFONTRPM_POS_Y.Location = New System.Drawing.Point(88, 49)
        Me.txtFONTRPM_POS_Y.Name = "txtFONTRPM_POS_Y"
        Me.txtFONTRPM_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTRPM_POS_Y.TabIndex = 31
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(6, 78)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(34, 13)
        Me.Label71.TabIndex = 36
        Me.Label71.Text = "Scale"
        '
        'txtFONTRPM_SCALE
        '
        Me.txtFONTRPM_SCALE.Location = New System.Drawing.Point(88, 75)
        Me.txtFONTRPM_SCALE.Name = "txtFONTRPM_SCALE"
        Me.txtFONTRPM_SCALE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTRPM_SCALE.TabIndex = 32
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(6, 52)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(38, 13)
        Me.Label78.TabIndex = 35
        Me.Label78.Text = "Pos_Y"
        '
        'txtFONTRPM_FONTNAME
        '
        Me.txtFONTRPM_FONTNAME.Location = New System.Drawing.Point(88, 101)
        Me.txtFONTRPM_FONTNAME.Name = "txtFONTRPM_FONTNAME"
        Me.txtFONTRPM_FONTNAME.Size = New System.Drawing.Size(166, 20)
        Me.txtFONTRPM_FONTNAME.TabIndex = 33
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(6, 26)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(38, 13)
        Me.Label79.TabIndex = 34
        Me.Label79.Text = "Pos_X"
        '
        'Group_RPM
        '
        Me.Group_RPM.BackColor = System.Drawing.Color.Transparent
        Me.Group_RPM.Controls.Add(Me.cmbRPM_DIRECTION)
        Me.Group_RPM.Controls.Add(Me.Label16)
        Me.Group_RPM.Controls.Add(Me.Label17)
        Me.Group_RPM.Controls.Add(Me.txtRPM_MAX_ANGLE)
        Me.Group_RPM.Controls.Add(Me.Label18)
        Me.Group_RPM.Controls.Add(Me.txtRPM_MIN_ANGLE)
        Me.Group_RPM.Controls.Add(Me.Label19)
        Me.Group_RPM.Controls.Add(Me.txtRPM_MAX_VALUE)
        Me.Group_RPM.Controls.Add(Me.Label20)
        Me.Group_RPM.Controls.Add(Me.txtRPM_MIN_VALUE)
        Me.Group_RPM.Controls.Add(Me.txtRPM_POS_X)
        Me.Group_RPM.Controls.Add(Me.Label21)
        Me.Group_RPM.Controls.Add(Me.txtRPM_POS_Y)
        Me.Group_RPM.Controls.Add(Me.Label22)
        Me.Group_RPM.Controls.Add(Me.txtRPM_WIDTH)
        Me.Group_RPM.Controls.Add(Me.Label23)
        Me.Group_RPM.Controls.Add(Me.txtRPM_HEIGHT)
        Me.Group_RPM.Controls.Add(Me.Label24)
        Me.Group_RPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_RPM.Location = New System.Drawing.Point(6, 6)
        Me.Group_RPM.Name = "Group_RPM"
        Me.Group_RPM.Size = New System.Drawing.Size(167, 290)
        Me.Group_RPM.TabIndex = 41
        Me.Group_RPM.TabStop = False
        Me.Group_RPM.Text = "RPM"
        '
        'cmbRPM_DIRECTION
        '
        Me.cmbRPM_DIRECTION.FormattingEnabled = True
        Me.cmbRPM_DIRECTION.Location = New System.Drawing.Point(59, 231)
        Me.cmbRPM_DIRECTION.Name = "cmbRPM_DIRECTION"
        Me.cmbRPM_DIRECTION.Size = New System.Drawing.Size(99, 21)
        Me.cmbRPM_DIRECTION.TabIndex = 48
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 234)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 13)
        Me.Label16.TabIndex = 47
        Me.Label16.Text = "direction"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 208)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 13)
        Me.Label17.TabIndex = 45
        Me.Label17.Text = "max angle"
        '
        'txtRPM_MAX_ANGLE
        '
        Me.txtRPM_MAX_ANGLE.Location = New System.Drawing.Point(78, 205)
        Me.txtRPM_MAX_ANGLE.Name = "txtRPM_MAX_ANGLE"
        Me.txtRPM_MAX_ANGLE.Size = New System.Drawing.Size(80, 20)
        Me.txtRPM_MAX_ANGLE.TabIndex = 44
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 182)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 13)
        Me.Label18.TabIndex = 43
        Me.Label18.Text = "min angle"
        '
        'txtRPM_MIN_ANGLE
        '
        Me.txtRPM_MIN_ANGLE.Location = New System.Drawing.Point(78, 179)
        Me.txtRPM_MIN_ANGLE.Name = "txtRPM_MIN_ANGLE"
        Me.txtRPM_MIN_ANGLE.Size = New System.Drawing.Size(80, 20)
        Me.txtRPM_MIN_ANGLE.TabIndex = 42
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 156)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 13)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "max value"
        '
        'txtRPM_MAX_VALUE
        '
        Me.txtRPM_MAX_VALUE.Location = New System.Drawing.Point(78, 153)
        Me.txtRPM_MAX_VALUE.Name = "txtRPM_MAX_VALUE"
        Me.txtRPM_MAX_VALUE.Size = New System.Drawing.Size(80, 20)
        Me.txtRPM_MAX_VALUE.TabIndex = 40
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 130)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 13)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "min value"
        '
        'txtRPM_MIN_VALUE
        '
        Me.txtRPM_MIN_VALUE.Location = New System.Drawing.Point(78, 127)
        Me.txtRPM_MIN_VALUE.Name = "txtRPM_MIN_VALUE"
        Me.txtRPM_MIN_VALUE.Size = New System.Drawing.Size(80, 20)
        Me.txtRPM_MIN_VALUE.TabIndex = 38
        '
        'txtRPM_POS_X
        '
        Me.txtRPM_POS_X.Location = New System.Drawing.Point(78, 23)
        Me.txtRPM_POS_X.Name = "txtRPM_POS_X"
        Me.txtRPM_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtRPM_POS_X.TabIndex = 30
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 104)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(71, 13)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "Height_Scale"
        '
        'txtRPM_POS_Y
        '
        Me.txtRPM_POS_Y.Location = New System.Drawing.Point(78, 49)
        Me.txtRPM_POS_Y.Name = "txtRPM_POS_Y"
        Me.txtRPM_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtRPM_POS_Y.TabIndex = 31
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 78)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(68, 13)
        Me.Label22.TabIndex = 36
        Me.Label22.Text = "Width_Scale"
        '
        'txtRPM_WIDTH
        '
        Me.txtRPM_WIDTH.Location = New System.Drawing.Point(78, 75)
        Me.txtRPM_WIDTH.Name = "txtRPM_WIDTH"
        Me.txtRPM_WIDTH.Size = New System.Drawing.Size(80, 20)
        Me.txtRPM_WIDTH.TabIndex = 32
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 52)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 13)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "Pos_Y"
        '
        'txtRPM_HEIGHT
        '
        Me.txtRPM_HEIGHT.Location = New System.Drawing.Point(78, 101)
        Me.txtRPM_HEIGHT.Name = "txtRPM_HEIGHT"
        Me.txtRPM_HEIGHT.Size = New System.Drawing.Size(80, 20)
        Me.txtRPM_HEIGHT.TabIndex = 33
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 26)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(38, 13)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "Pos_X"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Group_FONTGEAR)
        Me.TabPage3.Controls.Add(Me.Group_GEAR)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(541, 315)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Gear"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Group_FONTGEAR
        '
        Me.Group_FONTGEAR.BackColor = System.Drawing.Color.Transparent
        Me.Group_FONTGEAR.Controls.Add(Me.cmdGearFontColor)
        Me.Group_FONTGEAR.Controls.Add(Me.Label81)
        Me.Group_FONTGEAR.Controls.Add(Me.txtFONTGEAR_FONTCOLOR)
        Me.Group_FONTGEAR.Controls.Add(Me.Label82)
        Me.Group_FONTGEAR.Controls.Add(Me.txtFONTGEAR_FONTSIZE)
        Me.Group_FONTGEAR.Controls.Add(Me.txtFONTGEAR_POS_X)
        Me.Group_FONTGEAR.Controls.Add(Me.Label83)
        Me.Group_FONTGEAR.Controls.Add(Me.txtFONTGEAR_POS_Y)
        Me.Group_FONTGEAR.Controls.Add(Me.Label84)
        Me.Group_FONTGEAR.Controls.Add(Me.txtFONTGEAR_SCALE)
        Me.Group_FONTGEAR.Controls.Add(Me.Label85)
        Me.Group_FONTGEAR.Controls.Add(Me.txtFONTGEAR_FONTNAME)
        Me.Group_FONTGEAR.Controls.Add(Me.Label86)
        Me.Group_FONTGEAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_FONTGEAR.Location = New System.Drawing.Point(179, 6)
        Me.Group_FONTGEAR.Name = "Group_FONTGEAR"
        Me.Group_FONTGEAR.Size = New System.Drawing.Size(262, 290)
        Me.Group_FONTGEAR.TabIndex = 43
        Me.Group_FONTGEAR.TabStop = False
        Me.Group_FONTGEAR.Text = "Font GEAR"
        '
        'cmdGearFontColor
        '
        Me.cmdGearFontColor.Location = New System.Drawing.Point(168, 153)
        Me.cmdGearFontColor.Name = "cmdGearFontColor"
        Me.cmdGearFontColor.Size = New System.Drawing.Size(24, 20)
        Me.cmdGearFontColor.TabIndex = 42
        Me.cmdGearFontColor.Text = "..."
        Me.cmdGearFontColor.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(6, 156)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(55, 13)
        Me.Label81.TabIndex = 41
        Me.Label81.Text = "Font Color"
        '
        'txtFONTGEAR_FONTCOLOR
        '
        Me.txtFONTGEAR_FONTCOLOR.Location = New System.Drawing.Point(88, 153)
        Me.txtFONTGEAR_FONTCOLOR.Name = "txtFONTGEAR_FONTCOLOR"
        Me.txtFONTGEAR_FONTCOLOR.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTGEAR_FONTCOLOR.TabIndex = 40
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(6, 130)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(51, 13)
        Me.Label82.TabIndex = 39
        Me.Label82.Text = "Font Size"
        '
        'txtFONTGEAR_FONTSIZE
        '
        Me.txtFONTGEAR_FONTSIZE.Location = New System.Drawing.Point(88, 127)
        Me.txtFONTGEAR_FONTSIZE.Name = "txtFONTGEAR_FONTSIZE"
        Me.txtFONTGEAR_FONTSIZE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTGEAR_FONTSIZE.TabIndex = 38
        '
        'txtFONTGEAR_POS_X
        '
        Me.txtFONTGEAR_POS_X.Location = New System.Drawing.Point(88, 23)
        Me.txtFONTGEAR_POS_X.Name = "txtFONTGEAR_POS_X"
        Me.txtFONTGEAR_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTGEAR_POS_X.TabIndex = 30
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(6, 104)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(59, 13)
        Me.Label83.TabIndex = 37
        Me.Label83.Text = "Font Name"
        '
        'txtFONTGEAR_POS_Y
        '
        Me.txtFONTGEAR_POS_Y.Location = New System.Drawing.Point(88, 49)
        Me.txtFONTGEAR_POS_Y.Name = "txtFONTGEAR_POS_Y"
        Me.txtFONTGEAR_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTGEAR_POS_Y.TabIndex = 31
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(6, 78)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(34, 13)
        Me.Label84.TabIndex = 36
        Me.Label84.Text = "Scale"
        '
        'txtFONTGEAR_SCALE
        '
        Me.txtFONTGEAR_SCALE.Location = New System.Drawing.Point(88, 75)
        Me.txtFONTGEAR_SCALE.Name = "txtFONTGEAR_SCALE"
        Me.txtFONTGEAR_SCALE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTGEAR_SCALE.TabIndex = 32
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(6, 52)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(38, 13)
        Me.Label85.TabIndex = 35
        Me.Label85.Text = "Pos_Y"
        '
        'txtFONTGEAR_FONTNAME
        '
        Me.txtFONTGEAR_FONTNAME.Location = New System.Drawing.Point(88, 101)
        Me.txtFONTGEAR_FONTNAME.Name = "txtFONTGEAR_FONTNAME"
        Me.txtFONTGEAR_FONTNAME.Size = New System.Drawing.Size(166, 20)
        Me.txtFONTGEAR_FONTNAME.TabIndex = 33
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(6, 26)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(38, 13)
        Me.Label86.TabIndex = 34
        Me.Label86.Text = "Pos_X"
        '
        'Group_GEAR
        '
        Me.Group_GEAR.BackColor = System.Drawing.Color.Transparent
        Me.Group_GEAR.Controls.Add(Me.cmbGEAR_DIRECTION)
        Me.Group_GEAR.Controls.Add(Me.Label15)
        Me.Group_GEAR.Controls.Add(Me.Label25)
        Me.Group_GEAR.Controls.Add(Me.txtGEAR_MAX_ANGLE)
        Me.Group_GEAR.Controls.Add(Me.Label26)
        Me.Group_GEAR.Controls.Add(Me.txtGEAR_MIN_ANGLE)
        Me.Group_GEAR.Controls.Add(Me.Label27)
        Me.Group_GEAR.Controls.Add(Me.txtGEAR_MAX_VALUE)
        Me.Group_GEAR.Controls.Add(Me.Label28)
        Me.Group_GEAR.Controls.Add(Me.txtGEAR_MIN_VALUE)
        Me.Group_GEAR.Controls.Add(Me.txtGEAR_POS_X)
        Me.Group_GEAR.Controls.Add(Me.Label29)
        Me.Group_GEAR.Controls.Add(Me.txtGEAR_POS_Y)
        Me.Group_GEAR.Controls.Add(Me.Label30)
        Me.Group_GEAR.Controls.Add(Me.txtGEAR_WIDTH)
        Me.Group_GEAR.Controls.Add(Me.Label31)
        Me.Group_GEAR.Controls.Add(Me.txtGEAR_HEIGHT)
        Me.Group_GEAR.Controls.Add(Me.Label32)
        Me.Group_GEAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_GEAR.Location = New System.Drawing.Point(6, 6)
        Me.Group_GEAR.Name = "Group_GEAR"
        Me.Group_GEAR.Size = New System.Drawing.Size(167, 290)
        Me.Group_GEAR.TabIndex = 42
        Me.Group_GEAR.TabStop = False
        Me.Group_GEAR.Text = "GEAR"
        '
        'cmbGEAR_DIRECTION
        '
        Me.cmbGEAR_DIRECTION.FormattingEnabled = True
        Me.cmbGEAR_DIRECTION.Location = New System.Drawing.Point(59, 231)
        Me.cmbGEAR_DIRECTION.Name = "cmbGEAR_DIRECTION"
        Me.cmbGEAR_DIRECTION.Size = New System.Drawing.Size(99, 21)
        Me.cmbGEAR_DIRECTION.TabIndex = 48
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 234)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 13)
        Me.Label15.TabIndex = 47
        Me.Label15.Text = "direction"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 208)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(55, 13)
        Me.Label25.TabIndex = 45
        Me.Label25.Text = "max angle"
        '
        'txtGEAR_MAX_ANGLE
        '
        Me.txtGEAR_MAX_ANGLE.Location = New System.Drawing.Point(78, 205)
        Me.txtGEAR_MAX_ANGLE.Name = "txtGEAR_MAX_ANGLE"
        Me.txtGEAR_MAX_ANGLE.Size = New System.Drawing.Size(80, 20)
        Me.txtGEAR_MAX_ANGLE.TabIndex = 44
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 182)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(52, 13)
        Me.Label26.TabIndex = 43
        Me.Label26.Text = "min angle"
        '
        'txtGEAR_MIN_ANGLE
        '
        Me.txtGEAR_MIN_ANGLE.Location = New System.Drawing.Point(78, 179)
        Me.txtGEAR_MIN_ANGLE.Name = "txtGEAR_MIN_ANGLE"
        Me.txtGEAR_MIN_ANGLE.Size = New System.Drawing.Size(80, 20)
        Me.txtGEAR_MIN_ANGLE.TabIndex = 42
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 156)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(55, 13)
        Me.Label27.TabIndex = 41
        Me.Label27.Text = "max value"
        '
        'txtGEAR_MAX_VALUE
        '
        Me.txtGEAR_MAX_VALUE.Location = New System.Drawing.Point(78, 153)
        Me.txtGEAR_MAX_VALUE.Name = "txtGEAR_MAX_VALUE"
        Me.txtGEAR_MAX_VALUE.Size = New System.Drawing.Size(80, 20)
        Me.txtGEAR_MAX_VALUE.TabIndex = 40
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 130)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(52, 13)
        Me.Label28.TabIndex = 39
        Me.Label28.Text = "min value"
        '
        'txtGEAR_MIN_VALUE
        '
        Me.txtGEAR_MIN_VALUE.Location = New System.Drawing.Point(78, 127)
        Me.txtGEAR_MIN_VALUE.Name = "txtGEAR_MIN_VALUE"
        Me.txtGEAR_MIN_VALUE.Size = New System.Drawing.Size(80, 20)
        Me.txtGEAR_MIN_VALUE.TabIndex = 38
        '
        'txtGEAR_POS_X
        '
        Me.txtGEAR_POS_X.Location = New System.Drawing.Point(78, 23)
        Me.txtGEAR_POS_X.Name = "txtGEAR_POS_X"
        Me.txtGEAR_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtGEAR_POS_X.TabIndex = 30
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 104)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(71, 13)
        Me.Label29.TabIndex = 37
        Me.Label29.Text = "Height_Scale"
        '
        'txtGEAR_POS_Y
        '
        Me.txtGEAR_POS_Y.Location = New System.Drawing.Point(78, 49)
        Me.txtGEAR_POS_Y.Name = "txtGEAR_POS_Y"
        Me.txtGEAR_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtGEAR_POS_Y.TabIndex = 31
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 78)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(68, 13)
        Me.Label30.TabIndex = 36
        Me.Label30.Text = "Width_Scale"
        '
        'txtGEAR_WIDTH
        '
        Me.txtGEAR_WIDTH.Location = New System.Drawing.Point(78, 75)
        Me.txtGEAR_WIDTH.Name = "txtGEAR_WIDTH"
        Me.txtGEAR_WIDTH.Size = New System.Drawing.Size(80, 20)
        Me.txtGEAR_WIDTH.TabIndex = 32
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 52)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(38, 13)
        Me.Label31.TabIndex = 35
        Me.Label31.Text = "Pos_Y"
        '
        'txtGEAR_HEIGHT
        '
        Me.txtGEAR_HEIGHT.Location = New System.Drawing.Point(78, 101)
        Me.txtGEAR_HEIGHT.Name = "txtGEAR_HEIGHT"
        Me.txtGEAR_HEIGHT.Size = New System.Drawing.Size(80, 20)
        Me.txtGEAR_HEIGHT.TabIndex = 33
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 13)
        Me.Label32.TabIndex = 34
        Me.Label32.Text = "Pos_X"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Group_FONTFUEL)
        Me.TabPage4.Controls.Add(Me.Group_FUEL)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(541, 315)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Fuel"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Group_FONTFUEL
        '
        Me.Group_FONTFUEL.BackColor = System.Drawing.Color.Transparent
        Me.Group_FONTFUEL.Controls.Add(Me.cmdFuelFontColor)
        Me.Group_FONTFUEL.Controls.Add(Me.Label87)
        Me.Group_FONTFUEL.Controls.Add(Me.txtFONTFUEL_FONTCOLOR)
        Me.Group_FONTFUEL.Controls.Add(Me.Label88)
        Me.Group_FONTFUEL.Controls.Add(Me.txtFONTFUEL_FONTSIZE)
        Me.Group_FONTFUEL.Controls.Add(Me.txtFONTFUEL_POS_X)
        Me.Group_FONTFUEL.Controls.Add(Me.Label89)
        Me.Group_FONTFUEL.Controls.Add(Me.txtFONTFUEL_POS_Y)
        Me.Group_FONTFUEL.Controls.Add(Me.Label90)
        Me.Group_FONTFUEL.Controls.Add(Me.txtFONTFUEL_SCALE)
        Me.Group_FONTFUEL.Controls.Add(Me.Label91)
        Me.Group_FONTFUEL.Controls.Add(Me.txtFONTFUEL_FONTNAME)
        Me.Group_FONTFUEL.Controls.Add(Me.Label92)
        Me.Group_FONTFUEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_FONTFUEL.Location = New System.Drawing.Point(179, 6)
        Me.Group_FONTFUEL.Name = "Group_FONTFUEL"
        Me.Group_FONTFUEL.Size = New System.Drawing.Size(262, 290)
        Me.Group_FONTFUEL.TabIndex = 44
        Me.Group_FONTFUEL.TabStop = False
        Me.Group_FONTFUEL.Text = "Font FUEL"
        '
        'cmdFuelFontColor
        '
        Me.cmdFuelFontColor.Location = New System.Drawing.Point(169, 153)
        Me.cmdFuelFontColor.Name = "cmdFuelFontColor"
        Me.cmdFuelFontColor.Size = New System.Drawing.Size(24, 20)
        Me.cmdFuelFontColor.TabIndex = 43
        Me.cmdFuelFontColor.Text = "..."
        Me.cmdFuelFontColor.UseVisualStyleBackColor = True
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(6, 156)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(55, 13)
        Me.Label87.TabIndex = 41
        Me.Label87.Text = "Font Color"
        '
        'txtFONTFUEL_FONTCOLOR
        '
        Me.txtFONTFUEL_FONTCOLOR.Location = New System.Drawing.Point(88, 153)
        Me.txtFONTFUEL_FONTCOLOR.Name = "txtFONTFUEL_FONTCOLOR"
        Me.txtFONTFUEL_FONTCOLOR.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTFUEL_FONTCOLOR.TabIndex = 40
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(6, 130)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(51, 13)
        Me.Label88.TabIndex = 39
        Me.Label88.Text = "Font Size"
        '
        'txtFONTFUEL_FONTSIZE
        '
        Me.txtFONTFUEL_FONTSIZE.Location = New System.Drawing.Point(88, 127)
        Me.txtFONTFUEL_FONTSIZE.Name = "txtFONTFUEL_FONTSIZE"
        Me.txtFONTFUEL_FONTSIZE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTFUEL_FONTSIZE.TabIndex = 38
        '
        'txtFONTFUEL_POS_X
        '
        Me.txtFONTFUEL_POS_X.Location = New System.Drawing.Point(88, 23)
        Me.txtFONTFUEL_POS_X.Name = "txtFONTFUEL_POS_X"
        Me.txtFONTFUEL_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTFUEL_POS_X.TabIndex = 30
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(6, 104)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(59, 13)
        Me.Label89.TabIndex = 37
        Me.Label89.Text = "Font Name"
        '
        'txtFONTFUEL_POS_Y
        '
        Me.txtFONTFUEL_POS_Y.Location = New System.Drawing.Point(88, 49)
        Me.txtFONTFUEL_POS_Y.Name = "txtFONTFUEL_POS_Y"
        Me.txtFONTFUEL_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTFUEL_POS_Y.TabIndex = 31
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(6, 78)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(34, 13)
        Me.Label90.TabIndex = 36
        Me.Label90.Text = "Scale"
        '
        'txtFONTFUEL_SCALE
        '
        Me.txtFONTFUEL_SCALE.Location = New System.Drawing.Point(88, 75)
        Me.txtFONTFUEL_SCALE.Name = "txtFONTFUEL_SCALE"
        Me.txtFONTFUEL_SCALE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTFUEL_SCALE.TabIndex = 32
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(6, 52)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(38, 13)
        Me.Label91.TabIndex = 35
        Me.Label91.Text = "Pos_Y"
        '
        'txtFONTFUEL_FONTNAME
        '
        Me.txtFONTFUEL_FONTNAME.Location = New System.Drawing.Point(88, 101)
        Me.txtFONTFUEL_FONTNAME.Name = "txtFONTFUEL_FONTNAME"
        Me.txtFONTFUEL_FONTNAME.Size = New System.Drawing.Size(166, 20)
        Me.txtFONTFUEL_FONTNAME.TabIndex = 33
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 26)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(38, 13)
        Me.Label92.TabIndex = 34
        Me.Label92.Text = "Pos_X"
        '
        'Group_FUEL
        '
        Me.Group_FUEL.BackColor = System.Drawing.Color.Transparent
        Me.Group_FUEL.Controls.Add(Me.cmbFUEL_DIRECTION)
        Me.Group_FUEL.Controls.Add(Me.Label33)
        Me.Group_FUEL.Controls.Add(Me.Label34)
        Me.Group_FUEL.Controls.Add(Me.txtFUEL_MAX_ANGLE)
        Me.Group_FUEL.Controls.Add(Me.Label35)
        Me.Group_FUEL.Controls.Add(Me.txtFUEL_MIN_ANGLE)
        Me.Group_FUEL.Controls.Add(Me.Label36)
        Me.Group_FUEL.Controls.Add(Me.txtFUEL_MAX_VALUE)
        Me.Group_FUEL.Controls.Add(Me.Label37)
        Me.Group_FUEL.Controls.Add(Me.txtFUEL_MIN_VALUE)
        Me.Group_FUEL.Controls.Add(Me.txtFUEL_POS_X)
        Me.Group_FUEL.Controls.Add(Me.Label38)
        Me.Group_FUEL.Controls.Add(Me.txtFUEL_POS_Y)
        Me.Group_FUEL.Controls.Add(Me.Label39)
        Me.Group_FUEL.Controls.Add(Me.txtFUEL_WIDTH)
        Me.Group_FUEL.Controls.Add(Me.Label40)
        Me.Group_FUEL.Controls.Add(Me.txtFUEL_HEIGHT)
        Me.Group_FUEL.Controls.Add(Me.Label41)
        Me.Group_FUEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_FUEL.Location = New System.Drawing.Point(6, 6)
        Me.Group_FUEL.Name = "Group_FUEL"
        Me.Group_FUEL.Size = New System.Drawing.Size(167, 290)
        Me.Group_FUEL.TabIndex = 43
        Me.Group_FUEL.TabStop = False
        Me.Group_FUEL.Text = "FUEL"
        '
        'cmbFUEL_DIRECTION
        '
        Me.cmbFUEL_DIRECTION.FormattingEnabled = True
        Me.cmbFUEL_DIRECTION.Location = New System.Drawing.Point(59, 231)
        Me.cmbFUEL_DIRECTION.Name = "cmbFUEL_DIRECTION"
        Me.cmbFUEL_DIRECTION.Size = New System.Drawing.Size(99, 21)
        Me.cmbFUEL_DIRECTION.TabIndex = 48
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 234)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(47, 13)
        Me.Label33.TabIndex = 47
        Me.Label33.Text = "direction"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 208)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(55, 13)
        Me.Label34.TabIndex = 45
        Me.Label34.Text = "max angle"
        '
        'txtFUEL_MAX_ANGLE
        '
        Me.txtFUEL_MAX_ANGLE.Location = New System.Drawing.Point(78, 205)
        Me.txtFUEL_MAX_ANGLE.Name = "txtFUEL_MAX_ANGLE"
        Me.txtFUEL_MAX_ANGLE.Size = New System.Drawing.Size(80, 20)
        Me.txtFUEL_MAX_ANGLE.TabIndex = 44
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 182)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(52, 13)
        Me.Label35.TabIndex = 43
        Me.Label35.Text = "min angle"
        '
        'txtFUEL_MIN_ANGLE
        '
        Me.txtFUEL_MIN_ANGLE.Location = New System.Drawing.Point(78, 179)
        Me.txtFUEL_MIN_ANGLE.Name = "txtFUEL_MIN_ANGLE"
        Me.txtFUEL_MIN_ANGLE.Size = New System.Drawing.Size(80, 20)
        Me.txtFUEL_MIN_ANGLE.TabIndex = 42
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 156)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(55, 13)
        Me.Label36.TabIndex = 41
        Me.Label36.Text = "max value"
        '
        'txtFUEL_MAX_VALUE
        '
        Me.txtFUEL_MAX_VALUE.Location = New System.Drawing.Point(78, 153)
        Me.txtFUEL_MAX_VALUE.Name = "txtFUEL_MAX_VALUE"
        Me.txtFUEL_MAX_VALUE.Size = New System.Drawing.Size(80, 20)
        Me.txtFUEL_MAX_VALUE.TabIndex = 40
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 130)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(52, 13)
        Me.Label37.TabIndex = 39
        Me.Label37.Text = "min value"
        '
        'txtFUEL_MIN_VALUE
        '
        Me.txtFUEL_MIN_VALUE.Location = New System.Drawing.Point(78, 127)
        Me.txtFUEL_MIN_VALUE.Name = "txtFUEL_MIN_VALUE"
        Me.txtFUEL_MIN_VALUE.Size = New System.Drawing.Size(80, 20)
        Me.txtFUEL_MIN_VALUE.TabIndex = 38
        '
        'txtFUEL_POS_X
        '
        Me.txtFUEL_POS_X.Location = New System.Drawing.Point(78, 23)
        Me.txtFUEL_POS_X.Name = "txtFUEL_POS_X"
        Me.txtFUEL_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtFUEL_POS_X.TabIndex = 30
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 104)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(71, 13)
        Me.Label38.TabIndex = 37
        Me.Label38.Text = "Height_Scale"
        '
        'txtFUEL_POS_Y
        '
        Me.txtFUEL_POS_Y.Location = New System.Drawing.Point(78, 49)
        Me.txtFUEL_POS_Y.Name = "txtFUEL_POS_Y"
        Me.txtFUEL_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtFUEL_POS_Y.TabIndex = 31
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 78)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(68, 13)
        Me.Label39.TabIndex = 36
        Me.Label39.Text = "Width_Scale"
        '
        'txtFUEL_WIDTH
        '
        Me.txtFUEL_WIDTH.Location = New System.Drawing.Point(78, 75)
        Me.txtFUEL_WIDTH.Name = "txtFUEL_WIDTH"
        Me.txtFUEL_WIDTH.Size = New System.Drawing.Size(80, 20)
        Me.txtFUEL_WIDTH.TabIndex = 32
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 52)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(38, 13)
        Me.Label40.TabIndex = 35
        Me.Label40.Text = "Pos_Y"
        '
        'txtFUEL_HEIGHT
        '
        Me.txtFUEL_HEIGHT.Location = New System.Drawing.Point(78, 101)
        Me.txtFUEL_HEIGHT.Name = "txtFUEL_HEIGHT"
        Me.txtFUEL_HEIGHT.Size = New System.Drawing.Size(80, 20)
        Me.txtFUEL_HEIGHT.TabIndex = 33
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 26)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(38, 13)
        Me.Label41.TabIndex = 34
        Me.Label41.Text = "Pos_X"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Transparent
        Me.TabPage5.Controls.Add(Me.Group_TURBO)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(541, 315)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Turbo"
        '
        'Group_TURBO
        '
        Me.Group_TURBO.BackColor = System.Drawing.Color.Transparent
        Me.Group_TURBO.Controls.Add(Me.cmbTURBO_DIRECTION)
        Me.Group_TURBO.Controls.Add(Me.Label42)
        Me.Group_TURBO.Controls.Add(Me.Label43)
        Me.Group_TURBO.Controls.Add(Me.txtTURBO_MAX_ANGLE)
        Me.Group_TURBO.Controls.Add(Me.Label44)
        Me.Group_TURBO.Controls.Add(Me.txtTURBO_MIN_ANGLE)
        Me.Group_TURBO.Controls.Add(Me.Label45)
        Me.Group_TURBO.Controls.Add(Me.txtTURBO_MAX_VALUE)
        Me.Group_TURBO.Controls.Add(Me.Label46)
        Me.Group_TURBO.Controls.Add(Me.txtTURBO_MIN_VALUE)
        Me.Group_TURBO.Controls.Add(Me.txtTURBO_POS_X)
        Me.Group_TURBO.Controls.Add(Me.Label47)
        Me.Group_TURBO.Controls.Add(Me.txtTURBO_POS_Y)
        Me.Group_TURBO.Controls.Add(Me.Label48)
        Me.Group_TURBO.Controls.Add(Me.txtTURBO_WIDTH)
        Me.Group_TURBO.Controls.Add(Me.Label49)
        Me.Group_TURBO.Controls.Add(Me.txtTURBO_HEIGHT)
        Me.Group_TURBO.Controls.Add(Me.Label50)
        Me.Group_TURBO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_TURBO.Location = New System.Drawing.Point(6, 6)
        Me.Group_TURBO.Name = "Group_TURBO"
        Me.Group_TURBO.Size = New System.Drawing.Size(167, 290)
        Me.Group_TURBO.TabIndex = 44
        Me.Group_TURBO.TabStop = False
        Me.Group_TURBO.Text = "TURBO"
        '
        'cmbTURBO_DIRECTION
        '
        Me.cmbTURBO_DIRECTION.FormattingEnabled = True
        Me.cmbTURBO_DIRECTION.Location = New System.Drawing.Point(59, 231)
        Me.cmbTURBO_DIRECTION.Name = "cmbTURBO_DIRECTION"
        Me.cmbTURBO_DIRECTION.Size = New System.Drawing.Size(99, 21)
        Me.cmbTURBO_DIRECTION.TabIndex = 48
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 234)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(47, 13)
        Me.Label42.TabIndex = 47
        Me.Label42.Text = "direction"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 208)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(55, 13)
        Me.Label43.TabIndex = 45
        Me.Label43.Text = "max angle"
        '
        'txtTURBO_MAX_ANGLE
        '
        Me.txtTURBO_MAX_ANGLE.Location = New System.Drawing.Point(78, 205)
        Me.txtTURBO_MAX_ANGLE.Name = "txtTURBO_MAX_ANGLE"
        Me.txtTURBO_MAX_ANGLE.Size = New System.Drawing.Size(80, 20)
        Me.txtTURBO_MAX_ANGLE.TabIndex = 44
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 182)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(52, 13)
        Me.Label44.TabIndex = 43
        Me.Label44.Text = "min angle"
        '
        'txtTURBO_MIN_ANGLE
        '
        Me.txtTURBO_MIN_ANGLE.Location = New System.Drawing.Point(78, 179)
        Me.txtTURBO_MIN_ANGLE.Name = "txtTURBO_MIN_ANGLE"
        Me.txtTURBO_MIN_ANGLE.Size = New System.Drawing.Size(80, 20)
        Me.txtTURBO_MIN_ANGLE.TabIndex = 42
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 156)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(55, 13)
        Me.Label45.TabIndex = 41
        Me.Label45.Text = "max value"
        '
        'txtTURBO_MAX_VALUE
        '
        Me.txtTURBO_MAX_VALUE.Location = New System.Drawing.Point(78, 153)
        Me.txtTURBO_MAX_VALUE.Name = "txtTURBO_MAX_VALUE"
        Me.txtTURBO_MAX_VALUE.Size = New System.Drawing.Size(80, 20)
        Me.txtTURBO_MAX_VALUE.TabIndex = 40
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 130)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(52, 13)
        Me.Label46.TabIndex = 39
        Me.Label46.Text = "min value"
        '
        'txtTURBO_MIN_VALUE
        '
        Me.txtTURBO_MIN_VALUE.Location = New System.Drawing.Point(78, 127)
        Me.txtTURBO_MIN_VALUE.Name = "txtTURBO_MIN_VALUE"
        Me.txtTURBO_MIN_VALUE.Size = New System.Drawing.Size(80, 20)
        Me.txtTURBO_MIN_VALUE.TabIndex = 38
        '
        'txtTURBO_POS_X
        '
        Me.txtTURBO_POS_X.Location = New System.Drawing.Point(78, 23)
        Me.txtTURBO_POS_X.Name = "txtTURBO_POS_X"
        Me.txtTURBO_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtTURBO_POS_X.TabIndex = 30
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 104)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(71, 13)
        Me.Label47.TabIndex = 37
        Me.Label47.Text = "Height_Scale"
        '
        'txtTURBO_POS_Y
        '
        Me.txtTURBO_POS_Y.Location = New System.Drawing.Point(78, 49)
        Me.txtTURBO_POS_Y.Name = "txtTURBO_POS_Y"
        Me.txtTURBO_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtTURBO_POS_Y.TabIndex = 31
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 78)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(68, 13)
        Me.Label48.TabIndex = 36
        Me.Label48.Text = "Width_Scale"
        '
        'txtTURBO_WIDTH
        '
        Me.txtTURBO_WIDTH.Location = New System.Drawing.Point(78, 75)
        Me.txtTURBO_WIDTH.Name = "txtTURBO_WIDTH"
        Me.txtTURBO_WIDTH.Size = New System.Drawing.Size(80, 20)
        Me.txtTURBO_WIDTH.TabIndex = 32
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 52)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(38, 13)
        Me.Label49.TabIndex = 35
        Me.Label49.Text = "Pos_Y"
        '
        'txtTURBO_HEIGHT
        '
        Me.txtTURBO_HEIGHT.Location = New System.Drawing.Point(78, 101)
        Me.txtTURBO_HEIGHT.Name = "txtTURBO_HEIGHT"
        Me.txtTURBO_HEIGHT.Size = New System.Drawing.Size(80, 20)
        Me.txtTURBO_HEIGHT.TabIndex = 33
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 26)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(38, 13)
        Me.Label50.TabIndex = 34
        Me.Label50.Text = "Pos_X"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Group_FUELWARNLIGHT)
        Me.TabPage6.Controls.Add(Me.Group_SHIFTLIGHT)
        Me.TabPage6.Controls.Add(Me.Group_TRACTIONLIGHT)
        Me.TabPage6.Controls.Add(Me.Group_PITLIGHT)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(541, 315)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Lights"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Group_FUELWARNLIGHT
        '
        Me.Group_FUELWARNLIGHT.BackColor = System.Drawing.Color.Transparent
        Me.Group_FUELWARNLIGHT.Controls.Add(Me.Label67)
        Me.Group_FUELWARNLIGHT.Controls.Add(Me.txtFUELWARN_VALUE)
        Me.Group_FUELWARNLIGHT.Controls.Add(Me.txtFUELWARN_POS_X)
        Me.Group_FUELWARNLIGHT.Controls.Add(Me.Label63)
        Me.Group_FUELWARNLIGHT.Controls.Add(Me.txtFUELWARN_POS_Y)
        Me.Group_FUELWARNLIGHT.Controls.Add(Me.Label64)
        Me.Group_FUELWARNLIGHT.Controls.Add(Me.txtFUELWARN_WIDTH)
        Me.Group_FUELWARNLIGHT.Controls.Add(Me.Label65)
        Me.Group_FUELWARNLIGHT.Controls.Add(Me.txtFUELWARN_HEIGHT)
        Me.Group_FUELWARNLIGHT.Controls.Add(Me.Label66)
        Me.Group_FUELWARNLIGHT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_FUELWARNLIGHT.Location = New System.Drawing.Point(6, 6)
        Me.Group_FUELWARNLIGHT.Name = "Group_FUELWARNLIGHT"
        Me.Group_FUELWARNLIGHT.Size = New System.Drawing.Size(167, 155)
        Me.Group_FUELWARNLIGHT.TabIndex = 10
        Me.Group_FUELWARNLIGHT.TabStop = False
        Me.Group_FUELWARNLIGHT.Text = "Fuelwarnlight"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(6, 130)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(59, 13)
        Me.Label67.TabIndex = 39
        Me.Label67.Text = "Warnvalue"
        '
        'txtFUELWARN_VALUE
        '
        Me.txtFUELWARN_VALUE.Location = New System.Drawing.Point(78, 127)
        Me.txtFUELWARN_VALUE.Name = "txtFUELWARN_VALUE"
        Me.txtFUELWARN_VALUE.Size = New System.Drawing.Size(80, 20)
        Me.txtFUELWARN_VALUE.TabIndex = 38
        '
        'txtFUELWARN_POS_X
        '
        Me.txtFUELWARN_POS_X.Location = New System.Drawing.Point(78, 23)
        Me.txtFUELWARN_POS_X.Name = "txtFUELWARN_POS_X"
        Me.txtFUELWARN_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtFUELWARN_POS_X.TabIndex = 30
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(6, 104)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(71, 13)
        Me.Label63.TabIndex = 37
        Me.Label63.Text = "Height_Scale"
        '
        'txtFUELWARN_POS_Y
        '
        Me.txtFUELWARN_POS_Y.Location = New System.Drawing.Point(78, 49)
        Me.txtFUELWARN_POS_Y.Name = "txtFUELWARN_POS_Y"
        Me.txtFUELWARN_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtFUELWARN_POS_Y.TabIndex = 31
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 78)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(68, 13)
        Me.Label64.TabIndex = 36
        Me.Label64.Text = "Width_Scale"
        '
        'txtFUELWARN_WIDTH
        '
        Me.txtFUELWARN_WIDTH.Location = New System.Drawing.Point(78, 75)
        Me.txtFUELWARN_WIDTH.Name = "txtFUELWARN_WIDTH"
        Me.txtFUELWARN_WIDTH.Size = New System.Drawing.Size(80, 20)
        Me.txtFUELWARN_WIDTH.TabIndex = 32
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(6, 52)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(38, 13)
        Me.Label65.TabIndex = 35
        Me.Label65.Text = "Pos_Y"
        '
        'txtFUELWARN_HEIGHT
        '
        Me.txtFUELWARN_HEIGHT.Location = New System.Drawing.Point(78, 101)
        Me.txtFUELWARN_HEIGHT.Name = "txtFUELWARN_HEIGHT"
        Me.txtFUELWARN_HEIGHT.Size = New System.Drawing.Size(80, 20)
        Me.txtFUELWARN_HEIGHT.TabIndex = 33
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(6, 26)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(38, 13)
        Me.Label66.TabIndex = 34
        Me.Label66.Text = "Pos_X"
        '
        'Group_SHIFTLIGHT
        '
        Me.Group_SHIFTLIGHT.BackColor = System.Drawing.Color.Transparent
        Me.Group_SHIFTLIGHT.Controls.Add(Me.txtSHIFTLIGHT_POX_X)
        Me.Group_SHIFTLIGHT.Controls.Add(Me.Label51)
        Me.Group_SHIFTLIGHT.Controls.Add(Me.txtSHIFTLIGHT_POS_Y)
        Me.Group_SHIFTLIGHT.Controls.Add(Me.Label52)
        Me.Group_SHIFTLIGHT.Controls.Add(Me.txtSHIFTLIGHT_WIDTH)
        Me.Group_SHIFTLIGHT.Controls.Add(Me.Label53)
        Me.Group_SHIFTLIGHT.Controls.Add(Me.txtSHIFTLIGHT_HEIGHT)
        Me.Group_SHIFTLIGHT.Controls.Add(Me.Label54)
        Me.Group_SHIFTLIGHT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_SHIFTLIGHT.Location = New System.Drawing.Point(179, 6)
        Me.Group_SHIFTLIGHT.Name = "Group_SHIFTLIGHT"
        Me.Group_SHIFTLIGHT.Size = New System.Drawing.Size(167, 155)
        Me.Group_SHIFTLIGHT.TabIndex = 12
        Me.Group_SHIFTLIGHT.TabStop = False
        Me.Group_SHIFTLIGHT.Text = "Shiftlight"
        '
        'txtSHIFTLIGHT_POX_X
        '
        Me.txtSHIFTLIGHT_POX_X.Location = New System.Drawing.Point(78, 23)
        Me.txtSHIFTLIGHT_POX_X.Name = "txtSHIFTLIGHT_POX_X"
        Me.txtSHIFTLIGHT_POX_X.Size = New System.Drawing.Size(80, 20)
        Me.txtSHIFTLIGHT_POX_X.TabIndex = 30
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 104)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(71, 13)
        Me.Label51.TabIndex = 37
        Me.Label51.Text = "Height_Scale"
        '
        'txtSHIFTLIGHT_POS_Y
        '
        Me.txtSHIFTLIGHT_POS_Y.Location = New System.Drawing.Point(78, 49)
        Me.txtSHIFTLIGHT_POS_Y.Name = "txtSHIFTLIGHT_POS_Y"
        Me.txtSHIFTLIGHT_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtSHIFTLIGHT_POS_Y.TabIndex = 31
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 78)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(68, 13)
        Me.Label52.TabIndex = 36
        Me.Label52.Text = "Width_Scale"
        '
        'txtSHIFTLIGHT_WIDTH
        '
        Me.txtSHIFTLIGHT_WIDTH.Location = New System.Drawing.Point(78, 75)
        Me.txtSHIFTLIGHT_WIDTH.Name = "txtSHIFTLIGHT_WIDTH"
        Me.txtSHIFTLIGHT_WIDTH.Size = New System.Drawing.Size(80, 20)
        Me.txtSHIFTLIGHT_WIDTH.TabIndex = 32
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 52)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(38, 13)
        Me.Label53.TabIndex = 35
        Me.Label53.Text = "Pos_Y"
        '
        'txtSHIFTLIGHT_HEIGHT
        '
        Me.txtSHIFTLIGHT_HEIGHT.Location = New System.Drawing.Point(78, 101)
        Me.txtSHIFTLIGHT_HEIGHT.Name = "txtSHIFTLIGHT_HEIGHT"
        Me.txtSHIFTLIGHT_HEIGHT.Size = New System.Drawing.Size(80, 20)
        Me.txtSHIFTLIGHT_HEIGHT.TabIndex = 33
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 26)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(38, 13)
        Me.Label54.TabIndex = 34
        Me.Label54.Text = "Pos_X"
        '
        'Group_TRACTIONLIGHT
        '
        Me.Group_TRACTIONLIGHT.BackColor = System.Drawing.Color.Transparent
        Me.Group_TRACTIONLIGHT.Controls.Add(Me.txtTRACTIONLIGHT_POS_X)
        Me.Group_TRACTIONLIGHT.Controls.Add(Me.Label59)
        Me.Group_TRACTIONLIGHT.Controls.Add(Me.txtTRACTIONLIGHT_POS_Y)
        Me.Group_TRACTIONLIGHT.Controls.Add(Me.Label60)
        Me.Group_TRACTIONLIGHT.Controls.Add(Me.txtTRACTIONLIGHT_WIDTH)
        Me.Group_TRACTIONLIGHT.Controls.Add(Me.Label61)
        Me.Group_TRACTIONLIGHT.Controls.Add(Me.txtTRACTIONLIGHT_HEIGHT)
        Me.Group_TRACTIONLIGHT.Controls.Add(Me.Label62)
        Me.Group_TRACTIONLIGHT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_TRACTIONLIGHT.Location = New System.Drawing.Point(179, 167)
        Me.Group_TRACTIONLIGHT.Name = "Group_TRACTIONLIGHT"
        Me.Group_TRACTIONLIGHT.Size = New System.Drawing.Size(167, 138)
        Me.Group_TRACTIONLIGHT.TabIndex = 13
        Me.Group_TRACTIONLIGHT.TabStop = False
        Me.Group_TRACTIONLIGHT.Text = "Tractionlight"
        '
        'txtTRACTIONLIGHT_POS_X
        '
        Me.txtTRACTIONLIGHT_POS_X.Location = New System.Drawing.Point(78, 23)
        Me.txtTRACTIONLIGHT_POS_X.Name = "txtTRACTIONLIGHT_POS_X"
        Me.txtTRACTIONLIGHT_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtTRACTIONLIGHT_POS_X.TabIndex = 30
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(6, 104)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(71, 13)
        Me.Label59.TabIndex = 37
        Me.Label59.Text = "Height_Scale"
        '
        'txtTRACTIONLIGHT_POS_Y
        '
        Me.txtTRACTIONLIGHT_POS_Y.Location = New System.Drawing.Point(78, 49)
        Me.txtTRACTIONLIGHT_POS_Y.Name = "txtTRACTIONLIGHT_POS_Y"
        Me.txtTRACTIONLIGHT_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtTRACTIONLIGHT_POS_Y.TabIndex = 31
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(6, 78)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(68, 13)
        Me.Label60.TabIndex = 36
        Me.Label60.Text = "Width_Scale"
        '
        'txtTRACTIONLIGHT_WIDTH
        '
        Me.txtTRACTIONLIGHT_WIDTH.Location = New System.Drawing.Point(78, 75)
        Me.txtTRACTIONLIGHT_WIDTH.Name = "txtTRACTIONLIGHT_WIDTH"
        Me.txtTRACTIONLIGHT_WIDTH.Size = New System.Drawing.Size(80, 20)
        Me.txtTRACTIONLIGHT_WIDTH.TabIndex = 32
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(6, 52)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(38, 13)
        Me.Label61.TabIndex = 35
        Me.Label61.Text = "Pos_Y"
        '
        'txtTRACTIONLIGHT_HEIGHT
        '
        Me.txtTRACTIONLIGHT_HEIGHT.Location = New System.Drawing.Point(78, 101)
        Me.txtTRACTIONLIGHT_HEIGHT.Name = "txtTRACTIONLIGHT_HEIGHT"
        Me.txtTRACTIONLIGHT_HEIGHT.Size = New System.Drawing.Size(80, 20)
        Me.txtTRACTIONLIGHT_HEIGHT.TabIndex = 33
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(6, 26)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(38, 13)
        Me.Label62.TabIndex = 34
        Me.Label62.Text = "Pos_X"
        '
        'Group_PITLIGHT
        '
        Me.Group_PITLIGHT.BackColor = System.Drawing.Color.Transparent
        Me.Group_PITLIGHT.Controls.Add(Me.txtPITLIGHT_POS_X)
        Me.Group_PITLIGHT.Controls.Add(Me.Label55)
        Me.Group_PITLIGHT.Controls.Add(Me.txtPITLIGHT_POS_Y)
        Me.Group_PITLIGHT.Controls.Add(Me.Label56)
        Me.Group_PITLIGHT.Controls.Add(Me.txtPITLIGHT_WIDTH)
        Me.Group_PITLIGHT.Controls.Add(Me.Label57)
        Me.Group_PITLIGHT.Controls.Add(Me.txtPITLIGHT_HEIGHT)
        Me.Group_PITLIGHT.Controls.Add(Me.Label58)
        Me.Group_PITLIGHT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_PITLIGHT.Location = New System.Drawing.Point(6, 167)
        Me.Group_PITLIGHT.Name = "Group_PITLIGHT"
        Me.Group_PITLIGHT.Size = New System.Drawing.Size(167, 138)
        Me.Group_PITLIGHT.TabIndex = 11
        Me.Group_PITLIGHT.TabStop = False
        Me.Group_PITLIGHT.Text = "Pitlight"
        '
        'txtPITLIGHT_POS_X
        '
        Me.txtPITLIGHT_POS_X.Location = New System.Drawing.Point(78, 23)
        Me.txtPITLIGHT_POS_X.Name = "txtPITLIGHT_POS_X"
        Me.txtPITLIGHT_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtPITLIGHT_POS_X.TabIndex = 30
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 104)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(71, 13)
        Me.Label55.TabIndex = 37
        Me.Label55.Text = "Height_Scale"
        '
        'txtPITLIGHT_POS_Y
        '
        Me.txtPITLIGHT_POS_Y.Location = New System.Drawing.Point(78, 49)
        Me.txtPITLIGHT_POS_Y.Name = "txtPITLIGHT_POS_Y"
        Me.txtPITLIGHT_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtPITLIGHT_POS_Y.TabIndex = 31
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(6, 78)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(68, 13)
        Me.Label56.TabIndex = 36
        Me.Label56.Text = "Width_Scale"
        '
        'txtPITLIGHT_WIDTH
        '
        Me.txtPITLIGHT_WIDTH.Location = New System.Drawing.Point(78, 75)
        Me.txtPITLIGHT_WIDTH.Name = "txtPITLIGHT_WIDTH"
        Me.txtPITLIGHT_WIDTH.Size = New System.Drawing.Size(80, 20)
        Me.txtPITLIGHT_WIDTH.TabIndex = 32
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 52)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(38, 13)
        Me.Label57.TabIndex = 35
        Me.Label57.Text = "Pos_Y"
        '
        'txtPITLIGHT_HEIGHT
        '
        Me.txtPITLIGHT_HEIGHT.Location = New System.Drawing.Point(78, 101)
        Me.txtPITLIGHT_HEIGHT.Name = "txtPITLIGHT_HEIGHT"
        Me.txtPITLIGHT_HEIGHT.Size = New System.Drawing.Size(80, 20)
        Me.txtPITLIGHT_HEIGHT.TabIndex = 33
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 26)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(38, 13)
        Me.Label58.TabIndex = 34
        Me.Label58.Text = "Pos_X"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Group_LAP)
        Me.TabPage7.Controls.Add(Me.Group_POSITION)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(541, 315)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Position/Lap"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Group_LAP
        '
        Me.Group_LAP.BackColor = System.Drawing.Color.Transparent
        Me.Group_LAP.Controls.Add(Me.cmdLapFontColor)
        Me.Group_LAP.Controls.Add(Me.Label99)
        Me.Group_LAP.Controls.Add(Me.txtFONTLAP_FONTCOLOR)
        Me.Group_LAP.Controls.Add(Me.Label100)
        Me.Group_LAP.Controls.Add(Me.txtFONTLAP_FONTSIZE)
        Me.Group_LAP.Controls.Add(Me.txtFONTLAP_POS_X)
        Me.Group_LAP.Controls.Add(Me.Label101)
        Me.Group_LAP.Controls.Add(Me.txtFONTLAP_POS_Y)
        Me.Group_LAP.Controls.Add(Me.Label102)
        Me.Group_LAP.Controls.Add(Me.txtFONTLAP_SCALE)
        Me.Group_LAP.Controls.Add(Me.Label103)
        Me.Group_LAP.Controls.Add(Me.txtFONTLAP_FONTNAME)
        Me.Group_LAP.Controls.Add(Me.Label104)
        Me.Group_LAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_LAP.Location = New System.Drawing.Point(274, 6)
        Me.Group_LAP.Name = "Group_LAP"
        Me.Group_LAP.Size = New System.Drawing.Size(262, 186)
        Me.Group_LAP.TabIndex = 46
        Me.Group_LAP.TabStop = False
        Me.Group_LAP.Text = "Font Lap"
        '
        'cmdLapFontColor
        '
        Me.cmdLapFontColor.Location = New System.Drawing.Point(169, 153)
        Me.cmdLapFontColor.Name = "cmdLapFontColor"
        Me.cmdLapFontColor.Size = New System.Drawing.Size(24, 20)
        Me.cmdLapFontColor.TabIndex = 43
        Me.cmdLapFontColor.Text = "..."
        Me.cmdLapFontColor.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(6, 156)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(55, 13)
        Me.Label99.TabIndex = 41
        Me.Label99.Text = "Font Color"
        '
        'txtFONTLAP_FONTCOLOR
        '
        Me.txtFONTLAP_FONTCOLOR.Location = New System.Drawing.Point(88, 153)
        Me.txtFONTLAP_FONTCOLOR.Name = "txtFONTLAP_FONTCOLOR"
        Me.txtFONTLAP_FONTCOLOR.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTLAP_FONTCOLOR.TabIndex = 40
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(6, 130)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(51, 13)
        Me.Label100.TabIndex = 39
        Me.Label100.Text = "Font Size"
        '
        'txtFONTLAP_FONTSIZE
        '
        Me.txtFONTLAP_FONTSIZE.Location = New System.Drawing.Point(88, 127)
        Me.txtFONTLAP_FONTSIZE.Name = "txtFONTLAP_FONTSIZE"
        Me.txtFONTLAP_FONTSIZE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTLAP_FONTSIZE.TabIndex = 38
        '
        'txtFONTLAP_POS_X
        '
        Me.txtFONTLAP_POS_X.Location = New System.Drawing.Point(88, 23)
        Me.txtFONTLAP_POS_X.Name = "txtFONTLAP_POS_X"
        Me.txtFONTLAP_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTLAP_POS_X.TabIndex = 30
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(6, 104)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(59, 13)
        Me.Label101.TabIndex = 37
        Me.Label101.Text = "Font Name"
        '
        'txtFONTLAP_POS_Y
        '
        Me.txtFONTLAP_POS_Y.Location = New System.Drawing.Point(88, 49)
        Me.txtFONTLAP_POS_Y.Name = "txtFONTLAP_POS_Y"
        Me.txtFONTLAP_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTLAP_POS_Y.TabIndex = 31
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(6, 78)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(34, 13)
        Me.Label102.TabIndex = 36
        Me.Label102.Text = "Scale"
        '
        'txtFONTLAP_SCALE
        '
        Me.txtFONTLAP_SCALE.Location = New System.Drawing.Point(88, 75)
        Me.txtFONTLAP_SCALE.Name = "txtFONTLAP_SCALE"
        Me.txtFONTLAP_SCALE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTLAP_SCALE.TabIndex = 32
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(6, 52)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(38, 13)
        Me.Label103.TabIndex = 35
        Me.Label103.Text = "Pos_Y"
        '
        'txtFONTLAP_FONTNAME
        '
        Me.txtFONTLAP_FONTNAME.Location = New System.Drawing.Point(88, 101)
        Me.txtFONTLAP_FONTNAME.Name = "txtFONTLAP_FONTNAME"
        Me.txtFONTLAP_FONTNAME.Size = New System.Drawing.Size(166, 20)
        Me.txtFONTLAP_FONTNAME.TabIndex = 33
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(6, 26)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(38, 13)
        Me.Label104.TabIndex = 34
        Me.Label104.Text = "Pos_X"
        '
        'Group_POSITION
        '
        Me.Group_POSITION.BackColor = System.Drawing.Color.Transparent
        Me.Group_POSITION.Controls.Add(Me.cmdPositionFontColor)
        Me.Group_POSITION.Controls.Add(Me.Label93)
        Me.Group_POSITION.Controls.Add(Me.txtFONTPOSITION_FONTCOLOR)
        Me.Group_POSITION.Controls.Add(Me.Label94)
        Me.Group_POSITION.Controls.Add(Me.txtFONTPOSITION_FONTSIZE)
        Me.Group_POSITION.Controls.Add(Me.txtFONTPOSITION_POS_X)
        Me.Group_POSITION.Controls.Add(Me.Label95)
        Me.Group_POSITION.Controls.Add(Me.txtFONTPOSITION_POS_Y)
        Me.Group_POSITION.Controls.Add(Me.Label96)
        Me.Group_POSITION.Controls.Add(Me.txtFONTPOSITION_SCALE)
        Me.Group_POSITION.Controls.Add(Me.Label97)
        Me.Group_POSITION.Controls.Add(Me.txtFONTPOSITION_FONTNAME)
        Me.Group_POSITION.Controls.Add(Me.Label98)
        Me.Group_POSITION.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_POSITION.Location = New System.Drawing.Point(6, 6)
        Me.Group_POSITION.Name = "Group_POSITION"
        Me.Group_POSITION.Size = New System.Drawing.Size(262, 186)
        Me.Group_POSITION.TabIndex = 45
        Me.Group_POSITION.TabStop = False
        Me.Group_POSITION.Text = "Font Position"
        '
        'cmdPositionFontColor
        '
        Me.cmdPositionFontColor.Location = New System.Drawing.Point(169, 153)
        Me.cmdPositionFontColor.Name = "cmdPositionFontColor"
        Me.cmdPositionFontColor.Size = New System.Drawing.Size(24, 20)
        Me.cmdPositionFontColor.TabIndex = 43
        Me.cmdPositionFontColor.Text = "..."
        Me.cmdPositionFontColor.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(6, 156)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(55, 13)
        Me.Label93.TabIndex = 41
        Me.Label93.Text = "Font Color"
        '
        'txtFONTPOSITION_FONTCOLOR
        '
        Me.txtFONTPOSITION_FONTCOLOR.Location = New System.Drawing.Point(88, 153)
        Me.txtFONTPOSITION_FONTCOLOR.Name = "txtFONTPOSITION_FONTCOLOR"
        Me.txtFONTPOSITION_FONTCOLOR.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTPOSITION_FONTCOLOR.TabIndex = 40
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(6, 130)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(51, 13)
        Me.Label94.TabIndex = 39
        Me.Label94.Text = "Font Size"
        '
        'txtFONTPOSITION_FONTSIZE
        '
        Me.txtFONTPOSITION_FONTSIZE.Location = New System.Drawing.Point(88, 127)
        Me.txtFONTPOSITION_FONTSIZE.Name = "txtFONTPOSITION_FONTSIZE"
        Me.txtFONTPOSITION_FONTSIZE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTPOSITION_FONTSIZE.TabIndex = 38
        '
        'txtFONTPOSITION_POS_X
        '
        Me.txtFONTPOSITION_POS_X.Location = New System.Drawing.Point(88, 23)
        Me.txtFONTPOSITION_POS_X.Name = "txtFONTPOSITION_POS_X"
        Me.txtFONTPOSITION_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTPOSITION_POS_X.TabIndex = 30
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(6, 104)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(59, 13)
        Me.Label95.TabIndex = 37
        Me.Label95.Text = "Font Name"
        '
        'txtFONTPOSITION_POS_Y
        '
        Me.txtFONTPOSITION_POS_Y.Location = New System.Drawing.Point(88, 49)
        Me.txtFONTPOSITION_POS_Y.Name = "txtFONTPOSITION_POS_Y"
        Me.txtFONTPOSITION_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTPOSITION_POS_Y.TabIndex = 31
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(6, 78)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(34, 13)
        Me.Label96.TabIndex = 36
        Me.Label96.Text = "Scale"
        '
        'txtFONTPOSITION_SCALE
        '
        Me.txtFONTPOSITION_SCALE.Location = New System.Drawing.Point(88, 75)
        Me.txtFONTPOSITION_SCALE.Name = "txtFONTPOSITION_SCALE"
        Me.txtFONTPOSITION_SCALE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTPOSITION_SCALE.TabIndex = 32
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(6, 52)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(38, 13)
        Me.Label97.TabIndex = 35
        Me.Label97.Text = "Pos_Y"
        '
        'txtFONTPOSITION_FONTNAME
        '
        Me.txtFONTPOSITION_FONTNAME.Location = New System.Drawing.Point(88, 101)
        Me.txtFONTPOSITION_FONTNAME.Name = "txtFONTPOSITION_FONTNAME"
        Me.txtFONTPOSITION_FONTNAME.Size = New System.Drawing.Size(166, 20)
        Me.txtFONTPOSITION_FONTNAME.TabIndex = 33
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(6, 26)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(38, 13)
        Me.Label98.TabIndex = 34
        Me.Label98.Text = "Pos_X"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Group_LAPTIME)
        Me.TabPage8.Controls.Add(Me.Group_SPLITTIME)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(541, 315)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Timing"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Group_LAPTIME
        '
        Me.Group_LAPTIME.BackColor = System.Drawing.Color.Transparent
        Me.Group_LAPTIME.Controls.Add(Me.cmdLapTimeFontColor)
        Me.Group_LAPTIME.Controls.Add(Me.Label111)
        Me.Group_LAPTIME.Controls.Add(Me.txtFONTLAPTIME_FONTCOLOR)
        Me.Group_LAPTIME.Controls.Add(Me.Label112)
        Me.Group_LAPTIME.Controls.Add(Me.txtFONTLAPTIME_FONTSIZE)
        Me.Group_LAPTIME.Controls.Add(Me.txtFONTLAPTIME_POS_X)
        Me.Group_LAPTIME.Controls.Add(Me.Label113)
        Me.Group_LAPTIME.Controls.Add(Me.txtFONTLAPTIME_POS_Y)
        Me.Group_LAPTIME.Controls.Add(Me.Label114)
        Me.Group_LAPTIME.Controls.Add(Me.txtFONTLAPTIME_SCALE)
        Me.Group_LAPTIME.Controls.Add(Me.Label115)
        Me.Group_LAPTIME.Controls.Add(Me.txtFONTLAPTIME_FONTNAME)
        Me.Group_LAPTIME.Controls.Add(Me.Label116)
        Me.Group_LAPTIME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_LAPTIME.Location = New System.Drawing.Point(274, 6)
        Me.Group_LAPTIME.Name = "Group_LAPTIME"
        Me.Group_LAPTIME.Size = New System.Drawing.Size(262, 186)
        Me.Group_LAPTIME.TabIndex = 47
        Me.Group_LAPTIME.TabStop = False
        Me.Group_LAPTIME.Text = "Font Laptime"
        '
        'cmdLapTimeFontColor
        '
        Me.cmdLapTimeFontColor.Location = New System.Drawing.Point(169, 153)
        Me.cmdLapTimeFontColor.Name = "cmdLapTimeFontColor"
        Me.cmdLapTimeFontColor.Size = New System.Drawing.Size(24, 20)
        Me.cmdLapTimeFontColor.TabIndex = 43
        Me.cmdLapTimeFontColor.Text = "..."
        Me.cmdLapTimeFontColor.UseVisualStyleBackColor = True
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(6, 156)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(55, 13)
        Me.Label111.TabIndex = 41
        Me.Label111.Text = "Font Color"
        '
        'txtFONTLAPTIME_FONTCOLOR
        '
        Me.txtFONTLAPTIME_FONTCOLOR.Location = New System.Drawing.Point(88, 153)
        Me.txtFONTLAPTIME_FONTCOLOR.Name = "txtFONTLAPTIME_FONTCOLOR"
        Me.txtFONTLAPTIME_FONTCOLOR.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTLAPTIME_FONTCOLOR.TabIndex = 40
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(6, 130)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(51, 13)
        Me.Label112.TabIndex = 39
        Me.Label112.Text = "Font Size"
        '
        'txtFONTLAPTIME_FONTSIZE
        '
        Me.txtFONTLAPTIME_FONTSIZE.Location = New System.Drawing.Point(88, 127)
        Me.txtFONTLAPTIME_FONTSIZE.Name = "txtFONTLAPTIME_FONTSIZE"
        Me.txtFONTLAPTIME_FONTSIZE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTLAPTIME_FONTSIZE.TabIndex = 38
        '
        'txtFONTLAPTIME_POS_X
        '
        Me.txtFONTLAPTIME_POS_X.Location = New System.Drawing.Point(88, 23)
        Me.txtFONTLAPTIME_POS_X.Name = "txtFONTLAPTIME_POS_X"
        Me.txtFONTLAPTIME_POS_X.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTLAPTIME_POS_X.TabIndex = 30
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(6, 104)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(59, 13)
        Me.Label113.TabIndex = 37
        Me.Label113.Text = "Font Name"
        '
        'txtFONTLAPTIME_POS_Y
        '
        Me.txtFONTLAPTIME_POS_Y.Location = New System.Drawing.Point(88, 49)
        Me.txtFONTLAPTIME_POS_Y.Name = "txtFONTLAPTIME_POS_Y"
        Me.txtFONTLAPTIME_POS_Y.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTLAPTIME_POS_Y.TabIndex = 31
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(6, 78)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(34, 13)
        Me.Label114.TabIndex = 36
        Me.Label114.Text = "Scale"
        '
        'txtFONTLAPTIME_SCALE
        '
        Me.txtFONTLAPTIME_SCALE.Location = New System.Drawing.Point(88, 75)
        Me.txtFONTLAPTIME_SCALE.Name = "txtFONTLAPTIME_SCALE"
        Me.txtFONTLAPTIME_SCALE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTLAPTIME_SCALE.TabIndex = 32
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(6, 52)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(38, 13)
        Me.Label115.TabIndex = 35
        Me.Label115.Text = "Pos_Y"
        '
        'txtFONTLAPTIME_FONTNAME
        '
        Me.txtFONTLAPTIME_FONTNAME.Location = New System.Drawing.Point(88, 101)
        Me.txtFONTLAPTIME_FONTNAME.Name = "txtFONTLAPTIME_FONTNAME"
        Me.txtFONTLAPTIME_FONTNAME.Size = New System.Drawing.Size(166, 20)
        Me.txtFONTLAPTIME_FONTNAME.TabIndex = 33
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(6, 26)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(38, 13)
        Me.Label116.TabIndex = 34
        Me.Label116.Text = "Pos_X"
        '
        'Group_SPLITTIME
        '
        Me.Group_SPLITTIME.BackColor = System.Drawing.Color.Transparent
        Me.Group_SPLITTIME.Controls.Add(Me.cmdSplitTimeFontColor)
        Me.Group_SPLITTIME.Controls.Add(Me.txtFONTSPLIT_POS_X_3)
        Me.Group_SPLITTIME.Controls.Add(Me.txtFONTSPLIT_POS_Y_3)
        Me.Group_SPLITTIME.Controls.Add(Me.Label119)
        Me.Group_SPLITTIME.Controls.Add(Me.Label120)
        Me.Group_SPLITTIME.Controls.Add(Me.txtFONTSPLIT_POS_X_2)
        Me.Group_SPLITTIME.Controls.Add(Me.txtFONTSPLIT_POS_Y_2)
        Me.Group_SPLITTIME.Controls.Add(Me.Label117)
        Me.Group_SPLITTIME.Controls.Add(Me.Label118)
        Me.Group_SPLITTIME.Controls.Add(Me.Label105)
        Me.Group_SPLITTIME.Controls.Add(Me.txtFONTSPLIT_FONTCOLOR)
        Me.Group_SPLITTIME.Controls.Add(Me.Label106)
        Me.Group_SPLITTIME.Controls.Add(Me.txtFONTSPLIT_FONTSIZE)
        Me.Group_SPLITTIME.Controls.Add(Me.txtFONTSPLIT_POS_X_1)
        Me.Group_SPLITTIME.Controls.Add(Me.Label107)
        Me.Group_SPLITTIME.Controls.Add(Me.txtFONTSPLIT_POS_Y_1)
        Me.Group_SPLITTIME.Controls.Add(Me.Label108)
        Me.Group_SPLITTIME.Controls.Add(Me.txtFONTSPLIT_SCALE)
        Me.Group_SPLITTIME.Controls.Add(Me.Label109)
        Me.Group_SPLITTIME.Controls.Add(Me.txtFONTSPLIT_FONTNAME)
        Me.Group_SPLITTIME.Controls.Add(Me.Label110)
        Me.Group_SPLITTIME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_SPLITTIME.Location = New System.Drawing.Point(6, 6)
        Me.Group_SPLITTIME.Name = "Group_SPLITTIME"
        Me.Group_SPLITTIME.Size = New System.Drawing.Size(262, 287)
        Me.Group_SPLITTIME.TabIndex = 46
        Me.Group_SPLITTIME.TabStop = False
        Me.Group_SPLITTIME.Text = "Font Splittimes"
        '
        'cmdSplitTimeFontColor
        '
        Me.cmdSplitTimeFontColor.Location = New System.Drawing.Point(169, 154)
        Me.cmdSplitTimeFontColor.Name = "cmdSplitTimeFontColor"
        Me.cmdSplitTimeFontColor.Size = New System.Drawing.Size(24, 20)
        Me.cmdSplitTimeFontColor.TabIndex = 50
        Me.cmdSplitTimeFontColor.Text = "..."
        Me.cmdSplitTimeFontColor.UseVisualStyleBackColor = True
        '
        'txtFONTSPLIT_POS_X_3
        '
        Me.txtFONTSPLIT_POS_X_3.Location = New System.Drawing.Point(88, 231)
        Me.txtFONTSPLIT_POS_X_3.Name = "txtFONTSPLIT_POS_X_3"
        Me.txtFONTSPLIT_POS_X_3.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTSPLIT_POS_X_3.TabIndex = 46
        '
        'txtFONTSPLIT_POS_Y_3
        '
        Me.txtFONTSPLIT_POS_Y_3.Location = New System.Drawing.Point(88, 257)
        Me.txtFONTSPLIT_POS_Y_3.Name = "txtFONTSPLIT_POS_Y_3"
        Me.txtFONTSPLIT_POS_Y_3.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTSPLIT_POS_Y_3.TabIndex = 47
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(6, 260)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(61, 13)
        Me.Label119.TabIndex = 49
        Me.Label119.Text = "Pos_Y SP3"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(6, 234)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(61, 13)
        Me.Label120.TabIndex = 48
        Me.Label120.Text = "Pos_X SP3"
        '
        'txtFONTSPLIT_POS_X_2
        '
        Me.txtFONTSPLIT_POS_X_2.Location = New System.Drawing.Point(88, 179)
        Me.txtFONTSPLIT_POS_X_2.Name = "txtFONTSPLIT_POS_X_2"
        Me.txtFONTSPLIT_POS_X_2.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTSPLIT_POS_X_2.TabIndex = 42
        '
        'txtFONTSPLIT_POS_Y_2
        '
        Me.txtFONTSPLIT_POS_Y_2.Location = New System.Drawing.Point(88, 205)
        Me.txtFONTSPLIT_POS_Y_2.Name = "txtFONTSPLIT_POS_Y_2"
        Me.txtFONTSPLIT_POS_Y_2.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTSPLIT_POS_Y_2.TabIndex = 43
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(6, 208)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(61, 13)
        Me.Label117.TabIndex = 45
        Me.Label117.Text = "Pos_Y SP2"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(6, 182)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(61, 13)
        Me.Label118.TabIndex = 44
        Me.Label118.Text = "Pos_X SP2"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(6, 156)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(55, 13)
        Me.Label105.TabIndex = 41
        Me.Label105.Text = "Font Color"
        '
        'txtFONTSPLIT_FONTCOLOR
        '
        Me.txtFONTSPLIT_FONTCOLOR.Location = New System.Drawing.Point(88, 153)
        Me.txtFONTSPLIT_FONTCOLOR.Name = "txtFONTSPLIT_FONTCOLOR"
        Me.txtFONTSPLIT_FONTCOLOR.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTSPLIT_FONTCOLOR.TabIndex = 40
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(6, 130)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(51, 13)
        Me.Label106.TabIndex = 39
        Me.Label106.Text = "Font Size"
        '
        'txtFONTSPLIT_FONTSIZE
        '
        Me.txtFONTSPLIT_FONTSIZE.Location = New System.Drawing.Point(88, 127)
        Me.txtFONTSPLIT_FONTSIZE.Name = "txtFONTSPLIT_FONTSIZE"
        Me.txtFONTSPLIT_FONTSIZE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTSPLIT_FONTSIZE.TabIndex = 38
        '
        'txtFONTSPLIT_POS_X_1
        '
        Me.txtFONTSPLIT_POS_X_1.Location = New System.Drawing.Point(88, 23)
        Me.txtFONTSPLIT_POS_X_1.Name = "txtFONTSPLIT_POS_X_1"
        Me.txtFONTSPLIT_POS_X_1.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTSPLIT_POS_X_1.TabIndex = 30
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(6, 104)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(59, 13)
        Me.Label107.TabIndex = 37
        Me.Label107.Text = "Font Name"
        '
        'txtFONTSPLIT_POS_Y_1
        '
        Me.txtFONTSPLIT_POS_Y_1.Location = New System.Drawing.Point(88, 49)
        Me.txtFONTSPLIT_POS_Y_1.Name = "txtFONTSPLIT_POS_Y_1"
        Me.txtFONTSPLIT_POS_Y_1.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTSPLIT_POS_Y_1.TabIndex = 31
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(6, 78)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(34, 13)
        Me.Label108.TabIndex = 36
        Me.Label108.Text = "Scale"
        '
        'txtFONTSPLIT_SCALE
        '
        Me.txtFONTSPLIT_SCALE.Location = New System.Drawing.Point(88, 75)
        Me.txtFONTSPLIT_SCALE.Name = "txtFONTSPLIT_SCALE"
        Me.txtFONTSPLIT_SCALE.Size = New System.Drawing.Size(80, 20)
        Me.txtFONTSPLIT_SCALE.TabIndex = 32
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(6, 52)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(61, 13)
        Me.Label109.TabIndex = 35
        Me.Label109.Text = "Pos_Y SP1"
        '
        'txtFONTSPLIT_FONTNAME
        '
        Me.txtFONTSPLIT_FONTNAME.Location = New System.Drawing.Point(88, 101)
        Me.txtFONTSPLIT_FONTNAME.Name = "txtFONTSPLIT_FONTNAME"
        Me.txtFONTSPLIT_FONTNAME.Size = New System.Drawing.Size(166, 20)
        Me.txtFONTSPLIT_FONTNAME.TabIndex = 33
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(6, 26)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(61, 13)
        Me.Label110.TabIndex = 34
        Me.Label110.Text = "Pos_X SP1"
        '
        'cmdSpeichern
        '
        Me.cmdSpeichern.Location = New System.Drawing.Point(337, 8)
        Me.cmdSpeichern.Name = "cmdSpeichern"
        Me.cmdSpeichern.Size = New System.Drawing.Size(70, 24)
        Me.cmdSpeichern.TabIndex = 48
        Me.cmdSpeichern.Text = "Save"
        Me.cmdSpeichern.UseVisualStyleBackColor = True
        '
        'Color1
        '
        Me.Color1.AnyColor = True
        Me.Color1.FullOpen = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Location = New System.Drawing.Point(559, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(256, 256)
        Me.PictureBox2.TabIndex = 49
        Me.PictureBox2.TabStop = False
        '
        'cmdStopRender
        '
        Me.cmdStopRender.Enabled = False
        Me.cmdStopRender.Location = New System.Drawing.Point(453, 38)
        Me.cmdStopRender.Name = "cmdStopRender"
        Me.cmdStopRender.Size = New System.Drawing.Size(84, 24)
        Me.cmdStopRender.TabIndex = 50
        Me.cmdStopRender.Text = "Stop Render"
        Me.cmdStopRender.UseVisualStyleBackColor = True
        '
        'scroll
        '
        Me.scroll.Location = New System.Drawing.Point(575, 319)
        Me.scroll.Maximum = 18000
        Me.scroll.Minimum = -18000
        Me.scroll.Name = "scroll"
        Me.scroll.Size = New System.Drawing.Size(212, 19)
        Me.scroll.SmallChange = 10
        Me.scroll.TabIndex = 51
        '
        'txtDegree
        '
        Me.txtDegree.Location = New System.Drawing.Point(722, 341)
        Me.txtDegree.Name = "txtDegree"
        Me.txtDegree.Size = New System.Drawing.Size(65, 20)
        Me.txtDegree.TabIndex = 52
        Me.txtDegree.Text = "0"
        Me.txtDegree.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdSetMin
        '
        Me.cmdSetMin.Location = New System.Drawing.Point(688, 378)
        Me.cmdSetMin.Name = "cmdSetMin"
        Me.cmdSetMin.Size = New System.Drawing.Size(99, 28)
        Me.cmdSetMin.TabIndex = 53
        Me.cmdSetMin.Text = "Set min angle"
        Me.cmdSetMin.UseVisualStyleBackColor = True
        '
        'cmdSetMax
        '
        Me.cmdSetMax.Location = New System.Drawing.Point(688, 412)
        Me.cmdSetMax.Name = "cmdSetMax"
        Me.cmdSetMax.Size = New System.Drawing.Size(99, 28)
        Me.cmdSetMax.TabIndex = 54
        Me.cmdSetMax.Text = "Set max angle"
        Me.cmdSetMax.UseVisualStyleBackColor = True
        '
        'frmStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(822, 613)
        Me.Controls.Add(Me.cmdSetMax)
        Me.Controls.Add(Me.cmdSetMin)
        Me.Controls.Add(Me.txtDegree)
        Me.Controls.Add(Me.scroll)
        Me.Controls.Add(Me.cmdStopRender)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.cmdSpeichern)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmdStartRender)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdSelectLFSDir)
        Me.Controls.Add(Me.txtLFSDir)
        Me.Controls.Add(Me.cmbCar)
        Me.Name = "frmStart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AnalogGauges Configurator"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Group_BACKROUND.ResumeLayout(False)
        Me.Group_BACKROUND.PerformLayout()
        Me.Group_SPEED.ResumeLayout(False)
        Me.Group_SPEED.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Group_FONTSPEED.ResumeLayout(False)
        Me.Group_FONTSPEED.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Group_FONTRPM.ResumeLayout(False)
        Me.Group_FONTRPM.PerformLayout()
        Me.Group_RPM.ResumeLayout(False)
        Me.Group_RPM.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Group_FONTGEAR.ResumeLayout(False)
        Me.Group_FONTGEAR.PerformLayout()
        Me.Group_GEAR.ResumeLayout(False)
        Me.Group_GEAR.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Group_FONTFUEL.ResumeLayout(False)
        Me.Group_FONTFUEL.PerformLayout()
        Me.Group_FUEL.ResumeLayout(False)
        Me.Group_FUEL.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.Group_TURBO.ResumeLayout(False)
        Me.Group_TURBO.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.Group_FUELWARNLIGHT.ResumeLayout(False)
        Me.Group_FUELWARNLIGHT.PerformLayout()
        Me.Group_SHIFTLIGHT.ResumeLayout(False)
        Me.Group_SHIFTLIGHT.PerformLayout()
        Me.Group_TRACTIONLIGHT.ResumeLayout(False)
        Me.Group_TRACTIONLIGHT.PerformLayout()
        Me.Group_PITLIGHT.ResumeLayout(False)
        Me.Group_PITLIGHT.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.Group_LAP.ResumeLayout(False)
        Me.Group_LAP.PerformLayout()
        Me.Group_POSITION.ResumeLayout(False)
        Me.Group_POSITION.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.Group_LAPTIME.ResumeLayout(False)
        Me.Group_LAPTIME.PerformLayout()
        Me.Group_SPLITTIME.ResumeLayout(False)
        Me.Group_SPLITTIME.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
