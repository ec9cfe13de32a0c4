''' <summary>
''' Moves the settings of one gauges.ini file between that file and the controls on frmStart. It
''' also holds three small helpers: one checks numeric input, one formats hex, and one computes a
''' ratio of angle span to value span. INILesen and INISchreiben each build the same path from
''' frmStart.txtLFSDir and frmStart.GaugesFolder, so each call uses whatever file those two values
''' name at that moment. INILesen fills the form's flag, gauge, light and font controls section by
''' section, and INISchreiben writes those controls back under the same sections and keys, with
''' checkboxes stored as "1" or "0". The two routines share AngelIstDa: INILesen records which
''' spelling of the SPEED angle keys held a nonzero value, and INISchreiben picks its spelling from
''' it, so a load should come before a save of the same file.
''' </summary>
Module modFunktionen
    ''' <summary>
    ''' Set only by INILesen and read only by INISchreiben. As a VB Boolean it starts False, so a
    ''' save with no earlier load writes the SPEED angles under min_angle and max_angle. It keeps
    ''' its value between calls, so a save after switching GaugesFolder still uses the spelling
    ''' found in the previously loaded file.
    ''' </summary>
    Public AngelIstDa As Boolean

    ''' <summary>
    ''' Reads the file and overwrites the form's controls with its values. Flags pass through CBool,
    ''' numbers and names are copied as plain strings, and direction and typ become combo indexes.
    ''' The path is plain concatenation: for directory D and folder F it is D\Gauges\F\gauges.ini,
    ''' with no separator added or removed.
    ''' </summary>
    Public Sub INILesen()
        Dim INI As IniReader

        ' The same expression appears in INISchreiben. Any change to the folder layout must be
        ' made in both places, or the two routines will address different files.
        INI = New IniReader(frmStart.txtLFSDir.Text + "\Gauges\" + frmStart.GaugesFolder + "\gauges.ini")

        With frmStart
            ' CBool turns any nonzero integer into True, so a stored 2 checks the box just as 1
            ' does. After the next save it comes back as 1, because INISchreiben writes only "1"
            ' or "0". Each Main flag is read with 0 passed as the third argument.
            .chkVALUEASPERCENTAGE.Checked = CBool(INI.ReadInteger("Main", "VALUEASPERCENTAGE", 0))
            .chkGauges.Checked = CBool(INI.ReadInteger("Main", "GAUGES_Enabled", 0))
            .chkBackround.Checked = CBool(INI.ReadInteger("Main", "BACKROUND_Enabled", 0))
            .chkSpeedGauge.Checked = CBool(INI.ReadInteger("Main", "SPEED_Gauge_Enabled", 0))
            .chkSpeedNeedle.Checked = CBool(INI.ReadInteger("Main", "SPEED_Needle_Enabled", 0))
            .chkRPMGauge.Checked = CBool(INI.ReadInteger("Main", "RPM_Gauge_Enabled", 0))
            .chkRPMNeedle.Checked = CBool(INI.ReadInteger("Main", "RPM_Needle_Enabled", 0))
            .chkFuelGauge.Checked = CBool(INI.ReadInteger("Main", "FUEL_Gauge_Enabled", 0))
            .chkFuelNeedle.Checked = CBool(INI.ReadInteger("Main", "FUEL_Needle_Enabled", 0))
            .chkTurboGauge.Checked = CBool(INI.ReadInteger("Main", "TURBO_Gauge_Enabled", 0))
            .chkTurboNeedle.Checked = CBool(INI.ReadInteger("Main", "TURBO_Needle_Enabled", 0))
            .chkShowGear.Checked = CBool(INI.ReadInteger("Main", "GEAR_Enabled", 0))
            .chkShowPosition.Checked = CBool(INI.ReadInteger("Main", "SHOWPOS", 0))
            .chkShowLaps.Checked = CBool(INI.ReadInteger("Main", "SHOWLAP", 0))
            .chkShowSplittimes.Checked = CBool(INI.ReadInteger("Main", "SHOWSPLITTIME", 0))
            .chkShowLaptimes.Checked = CBool(INI.ReadInteger("Main", "SHOWLAPTIME", 0))
            .chkShowFuelwarnlight.Checked = CBool(INI.ReadInteger("Main", "FUELWARNLIGHT_Enabled", 0))
            .chkShowShiftlight.Checked = CBool(INI.ReadInteger("Main", "SHIFTLIGHT_Enabled", 0))
            .chkShowPitlimiterlight.Checked = CBool(INI.ReadInteger("Main", "PITLIGHT_Enabled", 0))
            .chkShowTractioncontrollight.Checked = CBool(INI.ReadInteger("Main", "TRACTIONLIGHT_Enabled", 0))

            ' Position and scale values go into the text boxes exactly as read, with no numeric
            ' check here. A malformed value only fails later, if other code converts it.
            .txtBack_POS_X.Text = INI.ReadString("BACKROUND", "POS_X", "0")
            .txtBACK_POS_Y.Text = INI.ReadString("BACKROUND", "POS_Y", "0")
            .txtBACK_WIDTH.Text = INI.ReadString("BACKROUND", "Width_Scale", "0")
            .txtBACK_HEIGHT.Text = INI.ReadString("BACKROUND", "Height_Scale", "0")

            .txtSPEED_POS_X.Text = INI.ReadString("SPEED", "POS_X", "0")
            .txtSPEED_POS_Y.Text = INI.ReadString("SPEED", "POS_Y", "0")
            .txtSPEED_WIDTH.Text = INI.ReadString("SPEED", "Width_Scale", "0")
            .txtSPEED_HEIGHT.Text = INI.ReadString("SPEED", "Height_Scale", "0")
            .txtSPEED_MIN_VALUE.Text = INI.ReadString("SPEED", "min_value", "0")
            .txtSPEED_MAX_VALUE.Text = INI.ReadString("SPEED", "max_value", "0")
            ' SPEED is the only section whose angles are looked up under two spellings. The
            ' min_angel spelling is tried first, and its result decides AngelIstDa.
            .txtSPEED_MIN_ANGLE.Text = INI.ReadString("SPEED", "min_angel", "0")
            ' CDbl needs text it can parse as a number. A non-numeric stored value, including an
            ' empty string, raises an InvalidCastException here and stops the rest of the load.
            ' Trace: min_angel=-120 sets AngelIstDa True and keeps -120. min_angel=0 with
            ' min_angle=-90 sets it False and shows -90.
            If CDbl(.txtSPEED_MIN_ANGLE.Text) = 0 Then
                AngelIstDa = False
                ' This replaces the text box value with the min_angle lookup. A min_angel entry
                ' that is exactly 0 is therefore treated the same as a missing one.
                .txtSPEED_MIN_ANGLE.Text = INI.ReadString("SPEED", "min_angle", "0")
            Else
                AngelIstDa = True
            End If
            ' This is read after the min angle, so the max check below can only turn AngelIstDa
            ' on; it never turns it off.
            .txtSPEED_MAX_ANGLE.Text = INI.ReadString("SPEED", "max_angel", "0")
            ' A nonzero max_angel also sets AngelIstDa; a 0 there keeps what the min angle lookup
            ' found, so a nonzero value under either angel key keeps that spelling on saving.
            If CDbl(.txtSPEED_MAX_ANGLE.Text) = 0 Then
                ' This is the same fallback as for the min angle. If both spellings hold 0, the
                ' text box shows whatever the max_angle lookup returned.
                .txtSPEED_MAX_ANGLE.Text = INI.ReadString("SPEED", "max_angle", "0")
            Else
                AngelIstDa = True
            End If
            ' The stored text must convert with CInt, and the number must be a valid index for the
            ' combo: -1 clears the selection, and anything below -1 or at least the item count
            ' makes ComboBox throw ArgumentOutOfRangeException. For example, direction=2 on a
            ' two-item combo fails, while 1 selects the second item.
            .cmbSPEED_DIRECTION.SelectedIndex = CInt(INI.ReadString("SPEED", "direction", "0"))
            ' Only the SPEED section has a typ entry, and it follows the same index rules as
            ' direction.
            .cmbSPEED_TYP.SelectedIndex = CInt(INI.ReadString("SPEED", "typ", "0"))

            ' RPM, GEAR, FUEL and TURBO read their angles only under min_angle and max_angle. Only
            ' SPEED consults AngelIstDa.
            .txtRPM_POS_X.Text = INI.ReadString("RPM", "POS_X", "0")
            .txtRPM_POS_Y.Text = INI.ReadString("RPM", "POS_Y", "0")
            .txtRPM_WIDTH.Text = INI.ReadString("RPM", "Width_Scale", "0")
            .txtRPM_HEIGHT.Text = INI.ReadString("RPM", "Height_Scale", "0")
            .txtRPM_MIN_VALUE.Text = INI.ReadString("RPM", "min_value", "0")
            .txtRPM_MAX_VALUE.Text = INI.ReadString("RPM", "max_value", "0")
            .txtRPM_MIN_ANGLE.Text = INI.ReadString("RPM", "min_angle", "0")
            .txtRPM_MAX_ANGLE.Text = INI.ReadString("RPM", "max_angle", "0")
            .cmbRPM_DIRECTION.SelectedIndex = CInt(INI.ReadString("RPM", "direction", "0"))

            .txtGEAR_POS_X.Text = INI.ReadString("GEAR", "POS_X", "0")
            .txtGEAR_POS_Y.Text = INI.ReadString("GEAR", "POS_Y", "0")
            .txtGEAR_WIDTH.Text = INI.ReadString("GEAR", "Width_Scale", "0")
            .txtGEAR_HEIGHT.Text = INI.ReadString("GEAR", "Height_Scale", "0")
            .txtGEAR_MIN_VALUE.Text = INI.ReadString("GEAR", "min_value", "0")
            .txtGEAR_MAX_VALUE.Text = INI.ReadString("GEAR", "max_value", "0")
            .txtGEAR_MIN_ANGLE.Text = INI.ReadString("GEAR", "min_angle", "0")
            .txtGEAR_MAX_ANGLE.Text = INI.ReadString("GEAR", "max_angle", "0")
            .cmbGEAR_DIRECTION.SelectedIndex = CInt(INI.ReadString("GEAR", "direction", "0"))

            .txtFUEL_POS_X.Text = INI.ReadString("FUEL", "POS_X", "0")
            .txtFUEL_POS_Y.Text = INI.ReadString("FUEL", "POS_Y", "0")
            .txtFUEL_WIDTH.Text = INI.ReadString("FUEL", "Width_Scale", "0")
            .txtFUEL_HEIGHT.Text = INI.ReadString("FUEL", "Height_Scale", "0")
            .txtFUEL_MIN_VALUE.Text = INI.ReadString("FUEL", "min_value", "0")
            .txtFUEL_MAX_VALUE.Text = INI.ReadString("FUEL", "max_value", "0")
            .txtFUEL_MIN_ANGLE.Text = INI.ReadString("FUEL", "min_angle", "0")
            .txtFUEL_MAX_ANGLE.Text = INI.ReadString("FUEL", "max_angle", "0")
            .cmbFUEL_DIRECTION.SelectedIndex = CInt(INI.ReadString("FUEL", "direction", "0"))

            .txtTURBO_POS_X.Text = INI.ReadString("TURBO", "POS_X", "0")
            .txtTURBO_POS_Y.Text = INI.ReadString("TURBO", "POS_Y", "0")
            .txtTURBO_WIDTH.Text = INI.ReadString("TURBO", "Width_Scale", "0")
            .txtTURBO_HEIGHT.Text = INI.ReadString("TURBO", "Height_Scale", "0")
            .txtTURBO_MIN_VALUE.Text = INI.ReadString("TURBO", "min_value", "0")
            .txtTURBO_MAX_VALUE.Text = INI.ReadString("TURBO", "max_value", "0")
            .txtTURBO_MIN_ANGLE.Text = INI.ReadString("TURBO", "min_angle", "0")
            .txtTURBO_MAX_ANGLE.Text = INI.ReadString("TURBO", "max_angle", "0")
            .cmbTURBO_DIRECTION.SelectedIndex = CInt(INI.ReadString("TURBO", "direction", "0"))

            ' All four lights share the LIGHTS section and are told apart by key prefixes such as
            ' FUELWARN_ and SHIFT_. Only the fuel warning light has an extra value entry.
            .txtFUELWARN_POS_X.Text = INI.ReadString("LIGHTS", "FUELWARN_Pos_X", "0")
            .txtFUELWARN_POS_Y.Text = INI.ReadString("LIGHTS", "FUELWARN_Pos_Y", "0")
            .txtFUELWARN_WIDTH.Text = INI.ReadString("LIGHTS", "FUELWARN_Width_Scale", "0")
            .txtFUELWARN_HEIGHT.Text = INI.ReadString("LIGHTS", "FUELWARN_Height_Scale", "0")
            .txtFUELWARN_VALUE.Text = INI.ReadString("LIGHTS", "FUELWARN_value", "0")

            ' The control name txtSHIFTLIGHT_POX_X is spelled this way in both routines. A rename
            ' must update both, or loading and saving will use different controls.
            .txtSHIFTLIGHT_POX_X.Text = INI.ReadString("LIGHTS", "SHIFT_Pos_X", "0")
            .txtSHIFTLIGHT_POS_Y.Text = INI.ReadString("LIGHTS", "SHIFT_Pos_Y", "0")
            .txtSHIFTLIGHT_WIDTH.Text = INI.ReadString("LIGHTS", "SHIFT_Width_Scale", "0")
            .txtSHIFTLIGHT_HEIGHT.Text = INI.ReadString("LIGHTS", "SHIFT_Height_Scale", "0")

            .txtPITLIGHT_POS_X.Text = INI.ReadString("LIGHTS", "PIT_Pos_X", "0")
            .txtPITLIGHT_POS_Y.Text = INI.ReadString("LIGHTS", "PIT_Pos_Y", "0")
            .txtPITLIGHT_WIDTH.Text = INI.ReadString("LIGHTS", "PIT_Width_Scale", "0")
            .txtPITLIGHT_HEIGHT.Text = INI.ReadString("LIGHTS", "PIT_Height_Scale", "0")

            .txtTRACTIONLIGHT_POS_X.Text = INI.ReadString("LIGHTS", "TRACTION_Pos_X", "0")
            .txtTRACTIONLIGHT_POS_Y.Text = INI.ReadString("LIGHTS", "TRACTION_Pos_Y", "0")
            .txtTRACTIONLIGHT_WIDTH.Text = INI.ReadString("LIGHTS", "TRACTION_Width_Scale", "0")
            .txtTRACTIONLIGHT_HEIGHT.Text = INI.ReadString("LIGHTS", "TRACTION_Height_Scale", "0")

            ' The font sections use Pos_X and Pos_Y, while the gauge sections use POS_X and POS_Y.
            ' Each spelling is written back exactly as it is read here, so the file's key names
            ' survive a load-save cycle.
            .txtFONTSPEED_POS_X.Text = INI.ReadString("FONTSPEED", "Pos_X", "0")
            .txtFONTSPEED_POS_Y.Text = INI.ReadString("FONTSPEED", "Pos_Y", "0")
            .txtFONTSPEED_SCALE.Text = INI.ReadString("FONTSPEED", "SCALE", "0")
            .txtFONTSPEED_FONTNAME.Text = INI.ReadString("FONTSPEED", "FONTNAME", "0")
            .txtFONTSPEED_FONTSIZE.Text = INI.ReadString("FONTSPEED", "FONTSIZE", "0")
            .txtFONTSPEED_FONTCOLOR.Text = INI.ReadString("FONTSPEED", "FONTCOLOR", "0")

            .txtFONTRPM_POS_X.Text = INI.ReadString("FONTRPM", "Pos_X", "0")
            .txtFONTRPM_POS_Y.Text = INI.ReadString("FONTRPM", "Pos_Y", "0")
            .txtFONTRPM_SCALE.Text = INI.ReadString("FONTRPM", "SCALE", "0")
            .txtFONTRPM_FONTNAME.Text = INI.ReadString("FONTRPM", "FONTNAME", "0")
            .txtFONTRPM_FONTSIZE.Text = INI.ReadString("FONTRPM", "FONTSIZE", "0")
            .txtFONTRPM_FONTCOLOR.Text = INI.ReadString("FONTRPM", "FONTCOLOR", "0")
            ' Of the font sections, only FONTRPM has a FONTSHIFTCOLOR entry.
            .txtFONTRPM_FONTSHIFTCOLOR.Text = INI.ReadString("FONTRPM", "FONTSHIFTCOLOR", "0")

            .txtFONTGEAR_POS_X.Text = INI.ReadString("FONTGEAR", "Pos_X", "0")
            .txtFONTGEAR_POS_Y.Text = INI.ReadString("FONTGEAR", "Pos_Y", "0")
            .txtFONTGEAR_SCALE.Text = INI.ReadString("FONTGEAR", "SCALE", "0")
            .txtFONTGEAR_FONTNAME.Text = INI.ReadString("FONTGEAR", "FONTNAME", "0")
            .txtFONTGEAR_FONTSIZE.Text = INI.ReadString("FONTGEAR", "FONTSIZE", "0")
            .txtFONTGEAR_FONTCOLOR.Text = INI.ReadString("FONTGEAR", "FONTCOLOR", "0")

            .txtFONTFUEL_POS_X.Text = INI.ReadString("FONTFUEL", "Pos_X", "0")
            .txtFONTFUEL_POS_Y.Text = INI.ReadString("FONTFUEL", "Pos_Y", "0")
            .txtFONTFUEL_SCALE.Text = INI.ReadString("FONTFUEL", "SCALE", "0")
            .txtFONTFUEL_FONTNAME.Text = INI.ReadString("FONTFUEL", "FONTNAME", "0")
            .txtFONTFUEL_FONTSIZE.Text = INI.ReadString("FONTFUEL", "FONTSIZE", "0")
            .txtFONTFUEL_FONTCOLOR.Text = INI.ReadString("FONTFUEL", "FONTCOLOR", "0")

            .txtFONTPOSITION_POS_X.Text = INI.ReadString("FONTPOSITION", "Pos_X", "0")
            .txtFONTPOSITION_POS_Y.Text = INI.ReadString("FONTPOSITION", "Pos_Y", "0")
            .txtFONTPOSITION_SCALE.Text = INI.ReadString("FONTPOSITION", "SCALE", "0")
            .txtFONTPOSITION_FONTNAME.Text = INI.ReadString("FONTPOSITION", "FONTNAME", "0")
            .txtFONTPOSITION_FONTSIZE.Text = INI.ReadString("FONTPOSITION", "FONTSIZE", "0")
            .txtFONTPOSITION_FONTCOLOR.Text = INI.ReadString("FONTPOSITION", "FONTCOLOR", "0")

            .txtFONTLAP_POS_X.Text = INI.ReadString("FONTLAP", "Pos_X", "0")
            .txtFONTLAP_POS_Y.Text = INI.ReadString("FONTLAP", "Pos_Y", "0")
            .txtFONTLAP_SCALE.Text = INI.ReadString("FONTLAP", "SCALE", "0")
            .txtFONTLAP_FONTNAME.Text = INI.ReadString("FONTLAP", "FONTNAME", "0")
            .txtFONTLAP_FONTSIZE.Text = INI.ReadString("FONTLAP", "FONTSIZE", "0")
            .txtFONTLAP_FONTCOLOR.Text = INI.ReadString("FONTLAP", "FONTCOLOR", "0")

            ' FONTSPLITTIME1 supplies the one set of scale and font controls used for the split
            ' times. FONTSPLITTIME2 and FONTSPLITTIME3 contribute only their positions.
            .txtFONTSPLIT_POS_X_1.Text = INI.ReadString("FONTSPLITTIME1", "Pos_X", "0")
            .txtFONTSPLIT_POS_Y_1.Text = INI.ReadString("FONTSPLITTIME1", "Pos_Y", "0")
            .txtFONTSPLIT_SCALE.Text = INI.ReadString("FONTSPLITTIME1", "SCALE", "0")
            .txtFONTSPLIT_FONTNAME.Text = INI.ReadString("FONTSPLITTIME1", "FONTNAME", "0")
            .txtFONTSPLIT_FONTSIZE.Text = INI.ReadString("FONTSPLITTIME1", "FONTSIZE", "0")
            .txtFONTSPLIT_FONTCOLOR.Text = INI.ReadString("FONTSPLITTIME1", "FONTCOLOR", "0")

            .txtFONTSPLIT_POS_X_2.Text = INI.ReadString("FONTSPLITTIME2", "Pos_X", "0")
            .txtFONTSPLIT_POS_Y_2.Text = INI.ReadString("FONTSPLITTIME2", "Pos_Y", "0")

            .txtFONTSPLIT_POS_X_3.Text = INI.ReadString("FONTSPLITTIME3", "Pos_X", "0")
            .txtFONTSPLIT_POS_Y_3.Text = INI.ReadString("FONTSPLITTIME3", "Pos_Y", "0")

            .txtFONTLAPTIME_POS_X.Text = INI.ReadString("FONTLAPTIME", "Pos_X", "0")
            .txtFONTLAPTIME_POS_Y.Text = INI.ReadString("FONTLAPTIME", "Pos_Y", "0")
            .txtFONTLAPTIME_SCALE.Text = INI.ReadString("FONTLAPTIME", "SCALE", "0")
            .txtFONTLAPTIME_FONTNAME.Text = INI.ReadString("FONTLAPTIME", "FONTNAME", "0")
            .txtFONTLAPTIME_FONTSIZE.Text = INI.ReadString("FONTLAPTIME", "FONTSIZE", "0")
            .txtFONTLAPTIME_FONTCOLOR.Text = INI.ReadString("FONTLAPTIME", "FONTCOLOR", "0")

        End With
    End Sub

    ''' <summary>
    ''' Writes every control read by INILesen back to the file named by the current txtLFSDir and
    ''' GaugesFolder values. Each key is written in the same section and with the same spelling,
    ''' except the SPEED angles, whose spelling follows AngelIstDa. If the directory or folder
    ''' changed after the load, the values go to the new file.
    ''' </summary>
    Public Sub INISchreiben()
        Dim INI As IniReader

        ' This must stay identical to the path in INILesen. If it differs, a save writes a
        ' different file from the one loaded.
        INI = New IniReader(frmStart.txtLFSDir.Text + "\Gauges\" + frmStart.GaugesFolder + "\gauges.ini")

        With frmStart
            ' Each flag is stored as the literal "1" or "0", which INILesen turns back into the
            ' same checkbox state through CBool.
            If (.chkVALUEASPERCENTAGE.Checked = True) Then
                INI.Write("Main", "VALUEASPERCENTAGE", "1")
            Else
                INI.Write("Main", "VALUEASPERCENTAGE", "0")
            End If
            If (.chkGauges.Checked = True) Then
                INI.Write("Main", "GAUGES_Enabled", "1")
            Else
                INI.Write("Main", "GAUGES_Enabled", "0")
            End If
            If (.chkBackround.Checked = True) Then
                INI.Write("Main", "BACKROUND_Enabled", "1")
            Else
                INI.Write("Main", "BACKROUND_Enabled", "0")
            End If
            If (.chkSpeedGauge.Checked = True) Then
                INI.Write("Main", "SPEED_Gauge_Enabled", "1")
            Else
                INI.Write("Main", "SPEED_Gauge_Enabled", "0")
            End If
            If (.chkSpeedNeedle.Checked = True) Then
                INI.Write("Main", "SPEED_Needle_Enabled", "1")
            Else
                INI.Write("Main", "SPEED_Needle_Enabled", "0")
            End If
            If (.chkRPMGauge.Checked = True) Then
                INI.Write("Main", "RPM_Gauge_Enabled", "1")
            Else
                INI.Write("Main", "RPM_Gauge_Enabled", "0")
            End If
            If (.chkRPMNeedle.Checked = True) Then
                INI.Write("Main", "RPM_Needle_Enabled", "1")
            Else
                INI.Write("Main", "RPM_Needle_Enabled", "0")
            End If
            If (.chkFuelGauge.Checked = True) Then
                INI.Write("Main", "FUEL_Gauge_Enabled", "1")
            Else
                INI.Write("Main", "FUEL_Gauge_Enabled", "0")
            End If
            If (.chkFuelNeedle.Checked = True) Then
                INI.Write("Main", "FUEL_Needle_Enabled", "1")
            Else
                INI.Write("Main", "FUEL_Needle_Enabled", "0")
            End If
            If (.chkTurboGauge.Checked = True) Then
                INI.Write("Main", "TURBO_Gauge_Enabled", "1")
            Else
                INI.Write("Main", "TURBO_Gauge_Enabled", "0")
            End If
            If (.chkTurboNeedle.Checked = True) Then
                INI.Write("Main", "TURBO_Needle_Enabled", "1")
            Else
                INI.Write("Main", "TURBO_Needle_Enabled", "0")
            End If
            If (.chkShowGear.Checked = True) Then
                INI.Write("Main", "GEAR_Enabled", "1")
            Else
                INI.Write("Main", "GEAR_Enabled", "0")
            End If
            If (.chkShowPosition.Checked = True) Then
                INI.Write("Main", "SHOWPOS", "1")
            Else
                INI.Write("Main", "SHOWPOS", "0")
            End If
            If (.chkShowLaps.Checked = True) Then
                INI.Write("Main", "SHOWLAP", "1")
            Else
                INI.Write("Main", "SHOWLAP", "0")
            End If
            If (.chkShowSplittimes.Checked = True) Then
                INI.Write("Main", "SHOWSPLITTIME", "1")
            Else
                INI.Write("Main", "SHOWSPLITTIME", "0")
            End If
            If (.chkShowLaptimes.Checked = True) Then
                INI.Write("Main", "SHOWLAPTIME", "1")
            Else
                INI.Write("Main", "SHOWLAPTIME", "0")
            End If
            If (.chkShowFuelwarnlight.Checked = True) Then
                INI.Write("Main", "FUELWARNLIGHT_Enabled", "1")
            Else
                INI.Write("Main", "FUELWARNLIGHT_Enabled", "0")
            End If
            If (.chkShowShiftlight.Checked = True) Then
                INI.Write("Main", "SHIFTLIGHT_Enabled", "1")
            Else
                INI.Write("Main", "SHIFTLIGHT_Enabled", "0")
            End If
            If (.chkShowPitlimiterlight.Checked = True) Then
                INI.Write("Main", "PITLIGHT_Enabled", "1")
            Else
                INI.Write("Main", "PITLIGHT_Enabled", "0")
            End If
            If (.chkShowTractioncontrollight.Checked = True) Then
                INI.Write("Main", "TRACTIONLIGHT_Enabled", "1")
            Else
                INI.Write("Main", "TRACTIONLIGHT_Enabled", "0")
            End If

            ' The text box contents are written verbatim. Nothing in this routine checks that they
            ' are numeric, so whatever the user typed reaches the file unchanged.
            INI.Write("BACKROUND", "POS_X", .txtBack_POS_X.Text)
            INI.Write("BACKROUND", "POS_Y", .txtBACK_POS_Y.Text)
            INI.Write("BACKROUND", "Width_Scale", .txtBACK_WIDTH.Text)
            INI.Write("BACKROUND", "Height_Scale", .txtBACK_HEIGHT.Text)

            INI.Write("SPEED", "POS_X", .txtSPEED_POS_X.Text)
            INI.Write("SPEED", "POS_Y", .txtSPEED_POS_Y.Text)
            INI.Write("SPEED", "Width_Scale", .txtSPEED_WIDTH.Text)
            INI.Write("SPEED", "Height_Scale", .txtSPEED_HEIGHT.Text)
            INI.Write("SPEED", "min_value", .txtSPEED_MIN_VALUE.Text)
            INI.Write("SPEED", "max_value", .txtSPEED_MAX_VALUE.Text)
            ' Both SPEED angles are written under the one spelling chosen by AngelIstDa. A file
            ' loaded through the min_angel or max_angel key is saved with min_angel and max_angel;
            ' otherwise min_angle and max_angle are used.
            If (AngelIstDa = True) Then
                ' Because AngelIstDa picks one spelling, only that key is written. The other
                ' spelling's entry is left as it already is in the file.
                INI.Write("SPEED", "min_angel", .txtSPEED_MIN_ANGLE.Text)
            Else
                INI.Write("SPEED", "min_angle", .txtSPEED_MIN_ANGLE.Text)
            End If
            If (AngelIstDa = True) Then
                INI.Write("SPEED", "max_angel", .txtSPEED_MAX_ANGLE.Text)
            Else
                INI.Write("SPEED", "max_angle", .txtSPEED_MAX_ANGLE.Text)
            End If
            ' SelectedIndex is written as a number, so an empty selection is stored as -1.
            ' INILesen accepts -1 on reload, and it clears the combo again.
            INI.Write("SPEED", "direction", .cmbSPEED_DIRECTION.SelectedIndex)
            ' Only the SPEED section has a typ entry written; the other gauges have direction
            ' only.
            INI.Write("SPEED", "typ", .cmbSPEED_TYP.SelectedIndex)

            ' The remaining gauges always use the min_angle and max_angle spelling, whatever
            ' AngelIstDa holds.
            INI.Write("RPM", "POS_X", .txtRPM_POS_X.Text)
            INI.Write("RPM", "POS_Y", .txtRPM_POS_Y.Text)
            INI.Write("RPM", "Width_Scale", .txtRPM_WIDTH.Text)
            INI.Write("RPM", "Height_Scale", .txtRPM_HEIGHT.Text)
            INI.Write("RPM", "min_value", .txtRPM_MIN_VALUE.Text)
            INI.Write("RPM", "max_value", .txtRPM_MAX_VALUE.Text)
            INI.Write("RPM", "min_angle", .txtRPM_MIN_ANGLE.Text)
            INI.Write("RPM", "max_angle", .txtRPM_MAX_ANGLE.Text)
            INI.Write("RPM", "direction", .cmbRPM_DIRECTION.SelectedIndex)

            INI.Write("GEAR", "POS_X", .txtGEAR_POS_X.Text)
            INI.Write("GEAR", "POS_Y", .txtGEAR_POS_Y.Text)
            INI.Write("GEAR", "Width_Scale", .txtGEAR_WIDTH.Text)
            INI.Write("GEAR", "Height_Scale", .txtGEAR_HEIGHT.Text)
            INI.Write("GEAR", "min_value", .txtGEAR_MIN_VALUE.Text)
            INI.Write("GEAR", "max_value", .txtGEAR_MAX_VALUE.Text)
            INI.Write("GEAR", "min_angle", .txtGEAR_MIN_ANGLE.Text)
            INI.Write("GEAR", "max_angle", .txtGEAR_MAX_ANGLE.Text)
            INI.Write("GEAR", "direction", .cmbGEAR_DIRECTION.SelectedIndex)

            INI.Write("FUEL", "POS_X", .txtFUEL_POS_X.Text)
            INI.Write("FUEL", "POS_Y", .txtFUEL_POS_Y.Text)
            INI.Write("FUEL", "Width_Scale", .txtFUEL_WIDTH.Text)
            INI.Write("FUEL", "Height_Scale", .txtFUEL_HEIGHT.Text)
            INI.Write("FUEL", "min_value", .txtFUEL_MIN_VALUE.Text)
            INI.Write("FUEL", "max_value", .txtFUEL_MAX_VALUE.Text)
            INI.Write("FUEL", "min_angle", .txtFUEL_MIN_ANGLE.Text)
            INI.Write("FUEL", "max_angle", .txtFUEL_MAX_ANGLE.Text)
            INI.Write("FUEL", "direction", .cmbFUEL_DIRECTION.SelectedIndex)

            INI.Write("TURBO", "POS_X", .txtTURBO_POS_X.Text)
            INI.Write("TURBO", "POS_Y", .txtTURBO_POS_Y.Text)
            INI.Write("TURBO", "Width_Scale", .txtTURBO_WIDTH.Text)
            INI.Write("TURBO", "Height_Scale", .txtTURBO_HEIGHT.Text)
            INI.Write("TURBO", "min_value", .txtTURBO_MIN_VALUE.Text)
            INI.Write("TURBO", "max_value", .txtTURBO_MAX_VALUE.Text)
            INI.Write("TURBO", "min_angle", .txtTURBO_MIN_ANGLE.Text)
            INI.Write("TURBO", "max_angle", .txtTURBO_MAX_ANGLE.Text)
            INI.Write("TURBO", "direction", .cmbTURBO_DIRECTION.SelectedIndex)

            ' These use the same LIGHTS key prefixes that INILesen reads, so the light settings
            ' round-trip key for key.
            INI.Write("LIGHTS", "FUELWARN_Pos_X", .txtFUELWARN_POS_X.Text)
            INI.Write("LIGHTS", "FUELWARN_Pos_Y", .txtFUELWARN_POS_Y.Text)
            INI.Write("LIGHTS", "FUELWARN_Width_Scale", .txtFUELWARN_WIDTH.Text)
            INI.Write("LIGHTS", "FUELWARN_Height_Scale", .txtFUELWARN_HEIGHT.Text)
            INI.Write("LIGHTS", "FUELWARN_value", .txtFUELWARN_VALUE.Text)

            ' This reads txtSHIFTLIGHT_POX_X, the same control that INILesen fills from
            ' SHIFT_Pos_X.
            INI.Write("LIGHTS", "SHIFT_Pos_X", .txtSHIFTLIGHT_POX_X.Text)
            INI.Write("LIGHTS", "SHIFT_Pos_Y", .txtSHIFTLIGHT_POS_Y.Text)
            INI.Write("LIGHTS", "SHIFT_Width_Scale", .txtSHIFTLIGHT_WIDTH.Text)
            INI.Write("LIGHTS", "SHIFT_Height_Scale", .txtSHIFTLIGHT_HEIGHT.Text)

            INI.Write("LIGHTS", "PIT_Pos_X", .txtPITLIGHT_POS_X.Text)
            INI.Write("LIGHTS", "PIT_Pos_Y", .txtPITLIGHT_POS_Y.Text)
            INI.Write("LIGHTS", "PIT_Width_Scale", .txtPITLIGHT_WIDTH.Text)
            INI.Write("LIGHTS", "PIT_Height_Scale", .txtPITLIGHT_HEIGHT.Text)

            INI.Write("LIGHTS", "TRACTION_Pos_X", .txtTRACTIONLIGHT_POS_X.Text)
            INI.Write("LIGHTS", "TRACTION_Pos_Y", .txtTRACTIONLIGHT_POS_Y.Text)
            INI.Write("LIGHTS", "TRACTION_Width_Scale", .txtTRACTIONLIGHT_WIDTH.Text)
            INI.Write("LIGHTS", "TRACTION_Height_Scale", .txtTRACTIONLIGHT_HEIGHT.Text)

            INI.Write("FONTSPEED", "Pos_X", .txtFONTSPEED_POS_X.Text)
            INI.Write("FONTSPEED", "Pos_Y", .txtFONTSPEED_POS_Y.Text)
            INI.Write("FONTSPEED", "SCALE", .txtFONTSPEED_SCALE.Text)
            INI.Write("FONTSPEED", "FONTNAME", .txtFONTSPEED_FONTNAME.Text)
            INI.Write("FONTSPEED", "FONTSIZE", .txtFONTSPEED_FONTSIZE.Text)
            INI.Write("FONTSPEED", "FONTCOLOR", .txtFONTSPEED_FONTCOLOR.Text)

            INI.Write("FONTRPM", "Pos_X", .txtFONTRPM_POS_X.Text)
            INI.Write("FONTRPM", "Pos_Y", .txtFONTRPM_POS_Y.Text)
            INI.Write("FONTRPM", "SCALE", .txtFONTRPM_SCALE.Text)
            INI.Write("FONTRPM", "FONTNAME", .txtFONTRPM_FONTNAME.Text)
            INI.Write("FONTRPM", "FONTSIZE", .txtFONTRPM_FONTSIZE.Text)
            INI.Write("FONTRPM", "FONTCOLOR", .txtFONTRPM_FONTCOLOR.Text)
            ' Of the font sections, only FONTRPM writes FONTSHIFTCOLOR, matching the read side.
            INI.Write("FONTRPM", "FONTSHIFTCOLOR", .txtFONTRPM_FONTSHIFTCOLOR.Text)

            INI.Write("FONTGEAR", "Pos_X", .txtFONTGEAR_POS_X.Text)
            INI.Write("FONTGEAR", "Pos_Y", .txtFONTGEAR_POS_Y.Text)
            INI.Write("FONTGEAR", "SCALE", .txtFONTGEAR_SCALE.Text)
            INI.Write("FONTGEAR", "FONTNAME", .txtFONTGEAR_FONTNAME.Text)
            INI.Write("FONTGEAR", "FONTSIZE", .txtFONTGEAR_FONTSIZE.Text)
            INI.Write("FONTGEAR", "FONTCOLOR", .txtFONTGEAR_FONTCOLOR.Text)

            INI.Write("FONTFUEL", "Pos_X", .txtFONTFUEL_POS_X.Text)
            INI.Write("FONTFUEL", "Pos_Y", .txtFONTFUEL_POS_Y.Text)
            INI.Write("FONTFUEL", "SCALE", .txtFONTFUEL_SCALE.Text)
            INI.Write("FONTFUEL", "FONTNAME", .txtFONTFUEL_FONTNAME.Text)
            INI.Write("FONTFUEL", "FONTSIZE", .txtFONTFUEL_FONTSIZE.Text)
            INI.Write("FONTFUEL", "FONTCOLOR", .txtFONTFUEL_FONTCOLOR.Text)

            INI.Write("FONTPOSITION", "Pos_X", .txtFONTPOSITION_POS_X.Text)
            INI.Write("FONTPOSITION", "Pos_Y", .txtFONTPOSITION_POS_Y.Text)
            INI.Write("FONTPOSITION", "SCALE", .txtFONTPOSITION_SCALE.Text)
            INI.Write("FONTPOSITION", "FONTNAME", .txtFONTPOSITION_FONTNAME.Text)
            INI.Write("FONTPOSITION", "FONTSIZE", .txtFONTPOSITION_FONTSIZE.Text)
            INI.Write("FONTPOSITION", "FONTCOLOR", .txtFONTPOSITION_FONTCOLOR.Text)

            INI.Write("FONTLAP", "Pos_X", .txtFONTLAP_POS_X.Text)
            INI.Write("FONTLAP", "Pos_Y", .txtFONTLAP_POS_Y.Text)
            INI.Write("FONTLAP", "SCALE", .txtFONTLAP_SCALE.Text)
            INI.Write("FONTLAP", "FONTNAME", .txtFONTLAP_FONTNAME.Text)
            INI.Write("FONTLAP", "FONTSIZE", .txtFONTLAP_FONTSIZE.Text)
            INI.Write("FONTLAP", "FONTCOLOR", .txtFONTLAP_FONTCOLOR.Text)

            ' The single set of split-time scale and font controls is saved only under
            ' FONTSPLITTIME1.
            INI.Write("FONTSPLITTIME1", "Pos_X", .txtFONTSPLIT_POS_X_1.Text)
            INI.Write("FONTSPLITTIME1", "Pos_Y", .txtFONTSPLIT_POS_Y_1.Text)
            INI.Write("FONTSPLITTIME1", "SCALE", .txtFONTSPLIT_SCALE.Text)
            INI.Write("FONTSPLITTIME1", "FONTNAME", .txtFONTSPLIT_FONTNAME.Text)
            INI.Write("FONTSPLITTIME1", "FONTSIZE", .txtFONTSPLIT_FONTSIZE.Text)
            INI.Write("FONTSPLITTIME1", "FONTCOLOR", .txtFONTSPLIT_FONTCOLOR.Text)

            ' For FONTSPLITTIME2 and FONTSPLITTIME3 only positions are written, mirroring what
            ' INILesen reads.
            INI.Write("FONTSPLITTIME2", "Pos_X", .txtFONTSPLIT_POS_X_2.Text)
            INI.Write("FONTSPLITTIME2", "Pos_Y", .txtFONTSPLIT_POS_Y_2.Text)

            INI.Write("FONTSPLITTIME3", "Pos_X", .txtFONTSPLIT_POS_X_3.Text)
            INI.Write("FONTSPLITTIME3", "Pos_Y", .txtFONTSPLIT_POS_Y_3.Text)

            INI.Write("FONTLAPTIME", "Pos_X", .txtFONTLAPTIME_POS_X.Text)
            INI.Write("FONTLAPTIME", "Pos_Y", .txtFONTLAPTIME_POS_Y.Text)
            INI.Write("FONTLAPTIME", "SCALE", .txtFONTLAPTIME_SCALE.Text)
            INI.Write("FONTLAPTIME", "FONTNAME", .txtFONTLAPTIME_FONTNAME.Text)
            INI.Write("FONTLAPTIME", "FONTSIZE", .txtFONTLAPTIME_FONTSIZE.Text)
            INI.Write("FONTLAPTIME", "FONTCOLOR", .txtFONTLAPTIME_FONTCOLOR.Text)

        End With
    End Sub

    ''' <summary>
    ''' Returns "" for empty input and the input with every comma replaced by a dot when IsNumeric
    ''' accepts it. Otherwise it shows a message and returns "". The parameter and result are
    ''' untyped, so the comparison and IsNumeric run late-bound, and Nothing compares equal to ""
    ''' and also gives "". Under a culture whose decimal separator is a comma, "12,5" passes
    ''' IsNumeric and comes back as "12.5".
    ''' </summary>
    Public Function TextKontrolle(ByVal text)
        TextKontrolle = ""

        If (text <> "") Then
            If (IsNumeric(text) = True) Then
                ' Replace acts on every comma, not just the first. The result is still a string,
                ' not a number.
                TextKontrolle = Replace(text, ",", ".")
            Else
                ' MsgBox is modal and blocks until the user dismisses it. The caller then gets "",
                ' which looks the same as empty input, so the two cases cannot be told apart from
                ' the return value.
                MsgBox("Please enter a numeric value")
                TextKontrolle = ""
            End If

        End If
    End Function

    ''' <summary>
    ''' Formats an integer as uppercase hex, padded to at least two digits. Values 0 through 15 get
    ''' a leading zero, so 10 gives "0A" and 0 gives "00". From 16 up the digits are returned as
    ''' they are, so 16 gives "10" and 255 gives "FF". Only values 0 to 255 yield exactly two
    ''' digits; 256 gives "100".
    ''' </summary>
    Public Function Dec2Hex(ByVal Dec As Integer) As String
        If Dec > 15 Then
            Return Dec.ToString("X")
        Else
            Return "0" & Dec.ToString("X")
        End If

    End Function

    ''' <summary>
    ''' Computes (minA - maxA) / (maxV - minV), written as minA plus maxA times -1. For example,
    ''' minA=-120, maxA=120, minV=0 and maxV=240 give -240/240 = -1. The result is negative whenever
    ''' both spans increase. If maxV equals minV, the divisor is zero: with integer or Double
    ''' operands VB's "/" does floating-point division and returns Infinity or NaN rather than
    ''' throwing. The untyped parameters are late-bound, so numeric strings are converted before the
    ''' arithmetic.
    ''' </summary>
    Public Function SchrittBerechnen(ByVal minA, ByVal maxA, ByVal minV, ByVal maxV)
        Return (minA + (maxA * -1)) / (maxV - minV)
    End Function

End Module
