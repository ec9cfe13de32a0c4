Imports System.Globalization
Imports System.IO
Imports AnaGauges_Config
Imports Xunit

''' <summary>
''' Drives frmStart through its controls inside a ProgramRun, which supplies the form, the stored
''' folder and each car's gauges ini path, then checks the fields, ini files and rendered frames
''' that result. Setting SelectedItem, Text or Value fires the form's own handlers, so loading,
''' saving, the angle tool and the preview run as a user would trigger them. Save tests press
''' cmdSpeichern and read the result back both with IniReader and with INILesen. Render tests go
''' through RenderOnce, where a Windows Forms timer ends the preview, and Shade, which names the
''' colour at a sampled point.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub StartShowsStoredFolderAndLists()
        Using run As New ProgramRun
            With run.Form
                Assert.Equal(run.LFSDir, .txtLFSDir.Text)
                Assert.Equal(19, .cmbCar.Items.Count)
                For Each cmb In { .cmbSPEED_DIRECTION, .cmbRPM_DIRECTION, .cmbGEAR_DIRECTION, .cmbFUEL_DIRECTION, .cmbTURBO_DIRECTION}
                    Assert.Equal(9, cmb.Items.Count)
                Next
                Assert.Equal(2, .cmbSPEED_TYP.Items.Count)
            End With
        End Using
    End Sub

    ' XF GTI stores the SPEED angles as min_angel/max_angel, XR GT Turbo as min_angle/max_angle.
    <Theory>
    <InlineData("XF GTI", "120", 1, "225", "-45", True)>
    <InlineData("XR GT Turbo", "140", 0, "240", "-60", False)>
    Public Sub ChoosingCarLoadsItsGaugesIni(car As String, speedX As String, speedTyp As Integer, minAngle As String, maxAngle As String, angel As Boolean)
        Using run As New ProgramRun
            With run.Form
                ' Selecting a car is expected to fill the picture, the checkboxes and the fields
                ' from that car's gauges ini, with no separate load call.
                .cmbCar.SelectedItem = car
                Assert.NotNull(.PictureBox1.Image)
                Assert.True(.chkGauges.Checked)
                Assert.Equal(car = "XR GT Turbo", .chkTurboGauge.Checked)
                Assert.Equal(speedX, .txtSPEED_POS_X.Text)
                Assert.Equal(speedTyp, .cmbSPEED_TYP.SelectedIndex)
                Assert.Equal(2, .cmbGEAR_DIRECTION.SelectedIndex)
                Assert.Equal(minAngle, .txtSPEED_MIN_ANGLE.Text)
                Assert.Equal(maxAngle, .txtSPEED_MAX_ANGLE.Text)
                ' AngelIstDa is expected to be True only for the car whose ini spells the SPEED
                ' angle keys min_angel and max_angel.
                Assert.Equal(angel, AngelIstDa)
            End With
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesFieldsBackAndKeepsOtherLines()
        Using run As New ProgramRun
            With run.Form
                .cmbCar.SelectedItem = "XF GTI"
                .txtSPEED_POS_X.Text = "135"
                .txtSPEED_MIN_ANGLE.Text = "230"
                .chkTurboGauge.Checked = True
                .cmbRPM_DIRECTION.SelectedIndex = 4
                .txtFONTGEAR_FONTNAME.Text = "Tahoma"
                .cmdSpeichern.PerformClick()

                ' The file is read only after the click has returned, so these asserts see what
                ' the save wrote to disk.
                Dim ini As New IniReader(run.GaugesIni("GaugesXFG"))
                Assert.Equal("135", ini.ReadString("SPEED", "POS_X", ""))
                Assert.Equal("230", ini.ReadString("SPEED", "min_angel", ""))
                ' The "none" default shows the angle went back under the file's existing min_angel
                ' spelling and no min_angle key was added.
                Assert.Equal("none", ini.ReadString("SPEED", "min_angle", "none"))
                Assert.Equal(1, ini.ReadInteger("Main", "TURBO_Gauge_Enabled", 0))
                Assert.Equal("4", ini.ReadString("RPM", "direction", ""))
                Assert.Equal("Tahoma", ini.ReadString("FONTGEAR", "FONTNAME", ""))
                ' The leading comment line surviving shows that the save keeps lines it does not
                ' own.
                Assert.StartsWith("; Sample data", File.ReadAllLines(run.GaugesIni("GaugesXFG"))(0))

                ' Blanking every field first means the following INILesen can only pass by reading
                ' the values back from the file.
                .txtSPEED_POS_X.Text = ""
                .txtSPEED_MIN_ANGLE.Text = ""
                .chkTurboGauge.Checked = False
                .cmbRPM_DIRECTION.SelectedIndex = 0
                .txtFONTGEAR_FONTNAME.Text = ""
                INILesen()
                Assert.Equal("135", .txtSPEED_POS_X.Text)
                Assert.Equal("230", .txtSPEED_MIN_ANGLE.Text)
                Assert.True(.chkTurboGauge.Checked)
                Assert.Equal(4, .cmbRPM_DIRECTION.SelectedIndex)
                Assert.Equal("Tahoma", .txtFONTGEAR_FONTNAME.Text)

                ' A max_angel of 0 falls back to max_angle, and the min angle stays under min_angel.
                ini.Write("SPEED", "max_angel", "0")
                ' The file now holds a max_angel of 0. Reloading, editing, saving and reloading
                ' again must still return the min angle as 220.
                INILesen()
                .txtSPEED_MIN_ANGLE.Text = "220"
                .cmdSpeichern.PerformClick()
                INILesen()
                Assert.Equal("220", .txtSPEED_MIN_ANGLE.Text)
            End With
        End Using
    End Sub

    <Fact>
    Public Sub AngleToolMovesBarAndSetsSpeedAngles()
        ' The invariant culture makes "12.34" and "-45.5" parse with a dot as the decimal
        ' separator on any machine.
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Using run As New ProgramRun
            With run.Form
                Dim bar = CType(.Controls("scroll"), Windows.Forms.HScrollBar)
                .txtDegree.Text = "12.34"
                ' The bar is expected to hold degrees times 100, so 12.34 gives 1234.
                Assert.Equal(1234, bar.Value)
                ' 180 lies outside the bar's open range, so the bar stays.
                .txtDegree.Text = "180"
                Assert.Equal(1234, bar.Value)

                .TabControl1.SelectedTab = .TabPage1
                .txtDegree.Text = "-45.5"
                .cmdSetMin.PerformClick()
                ' Worked values: -45.5 set as the minimum is expected as " 314.5", that is -45.5 +
                ' 360, while 30 set as the maximum is expected as "-330", that is 30 - 360.
                Assert.Equal(" 314.5", .txtSPEED_MIN_ANGLE.Text)
                .txtDegree.Text = "30"
                .cmdSetMax.PerformClick()
                Assert.Equal("-330", .txtSPEED_MAX_ANGLE.Text)

                ' An empty degree box sets nothing.
                .txtDegree.Text = ""
                .cmdSetMin.PerformClick()
                .cmdSetMax.PerformClick()
                Assert.Equal(" 314.5", .txtSPEED_MIN_ANGLE.Text)
                Assert.Equal("-330", .txtSPEED_MAX_ANGLE.Text)

                ' With TabPage9 selected, the Set buttons are expected to leave the speed angles
                ' unchanged.
                .TabControl1.SelectedTab = .TabPage9
                .txtDegree.Text = "10"
                .cmdSetMin.PerformClick()
                .cmdSetMax.PerformClick()
                Assert.Equal(" 314.5", .txtSPEED_MIN_ANGLE.Text)
                Assert.Equal("-330", .txtSPEED_MAX_ANGLE.Text)
            End With
        End Using
    End Sub

    ''' <summary>
    ''' Presses Start Render, lets a timer run stopRender after a few frames, and returns the last
    ''' frame presented in PictureBox2.
    ''' </summary>
    Private Shared Function RenderOnce(ByVal frm As frmStart, ByVal stopRender As Action) As Drawing.Bitmap
        Dim frames As Integer
        ' The timer's ticks arrive only while messages are pumped, so they can fire only if the
        ' render loop started by the click below pumps messages.
        Using tmr As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler tmr.Tick, Sub()
                                     frames += 1
                                     ' At the third tick, about 150 ms in, stopRender runs once
                                     ' and lets PerformClick return.
                                     If frames = 3 Then stopRender()
                                 End Sub
            tmr.Start()
            frm.cmdStartRender.PerformClick()
        End Using
        ' The timer was disposed when the Using block ended, so it cannot fire again. The frame
        ' returned is the last copy that Present put into BackgroundImage.
        Return CType(frm.PictureBox2.BackgroundImage, Drawing.Bitmap)
    End Function

    ' Under Mono the form's font scaling can make PictureBox2 larger than 256 x 256, so points are
    ' taken as fractions of the frame.
    Private Shared Function Shade(ByVal frame As Drawing.Bitmap, ByVal x As Double, ByVal y As Double) As String
        ' Fractions scale to pixels: 0.5 of a frame 256 pixels wide is column 128.
        Dim c = frame.GetPixel(CInt(frame.Width * x), CInt(frame.Height * y))
        If c.R > 150 AndAlso c.G < 80 Then Return "needle"
        If c.G > 200 Then Return "face"
        If c.ToArgb() = Drawing.Color.Black.ToArgb() Then Return "black"
        ' An unmatched colour returns its own text, so a failed assert shows the colour actually
        ' found.
        Return c.ToString()
    End Function

    <Fact>
    Public Sub RenderDrawsFaceAndNeedleAtScrollAngle()
        Using run As New ProgramRun
            With run.Form
                ' With no car chosen yet, Start Render is expected to do nothing: the buttons stay
                ' as they were and no frame is shown.
                .cmdStartRender.PerformClick()
                Assert.True(.cmdStartRender.Enabled)
                Assert.False(.cmdStopRender.Enabled)
                Assert.Null(.PictureBox2.BackgroundImage)

                .cmbCar.SelectedItem = "XF GTI"
                .TabControl1.SelectedTab = .TabPage1
                Dim frame = RenderOnce(run.Form, AddressOf .cmdStopRender.PerformClick)
                Assert.True(.cmdStartRender.Enabled)
                Assert.Equal("black", Shade(frame, 0.01, 0.01))
                Assert.Equal("needle", Shade(frame, 0.5, 0.2))
                Assert.Equal("face", Shade(frame, 0.2, 0.5))

                ' A positive angle turns the needle counter-clockwise: 90 degrees points it left.
                CType(.Controls("scroll"), Windows.Forms.HScrollBar).Value = 9000
                frame = RenderOnce(run.Form, AddressOf .cmdStopRender.PerformClick)
                Assert.Equal("needle", Shade(frame, 0.2, 0.5))
                Assert.Equal("face", Shade(frame, 0.5, 0.2))

                ' Closing the window during the preview ends the loop without an error.
                RenderOnce(run.Form, AddressOf .Close)
                ' DoEvents lets the pending close complete, after which the form must be disposed.
                Windows.Forms.Application.DoEvents()
                Assert.True(.IsDisposed)
            End With
        End Using
    End Sub

End Class
