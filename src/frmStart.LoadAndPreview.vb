Imports Microsoft.DirectX
Imports Microsoft.DirectX.Direct3D

Partial Public Class frmStart
    Inherits System.Windows.Forms.Form

#Region "Vom Windows Form-Designer generierter Code"
    Private WithEvents scroll As System.Windows.Forms.HScrollBar
#End Region

#Region "Global Initialization"

    ''' <summary>
    ''' Lets the user pick the game folder and stores it as LFS_PATH in the Global section.
    ''' </summary>
    Private Sub cmdSelectLFSDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectLFSDir.Click

        Dim IniFile As IniReader

        ' Cancel keeps the folder already shown.
        If Folder1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        txtLFSDir.Text = Folder1.SelectedPath
        ' Configurator.ini is found in the program's own directory, not the current working
        ' directory; frmStart_Load reads the same file.
        IniFile = New IniReader(My.Application.Info.DirectoryPath & "\Configurator.ini")

        ' An empty path is not written, so the LFS_PATH already stored is kept.
        If txtLFSDir.Text <> "" Then
            IniFile.Write("Global", "LFS_PATH", txtLFSDir.Text)
        End If

    End Sub

    ''' <summary>
    ''' Fills the car, direction and speed-unit lists, then loads the game folder from
    ''' Configurator.ini and asks for one if none is stored. The five direction lists hold the same
    ''' nine entries in the same order.
    ''' </summary>
    Private Sub frmStart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim IniFile As IniReader

        ' These names are the keys of the Select Case in cmbCar_SelectedIndexChanged, so renaming
        ' one here needs the same change there.
        cmbCar.Items.Add("XF GTI")
        cmbCar.Items.Add("XR GT")
        cmbCar.Items.Add("XR GT Turbo")
        cmbCar.Items.Add("RB4 GT")
        cmbCar.Items.Add("FXO Turbo")
        cmbCar.Items.Add("LX4")
        cmbCar.Items.Add("LX6")
        cmbCar.Items.Add("MRT5")
        cmbCar.Items.Add("UF 1000")
        cmbCar.Items.Add("Raceabout")
        cmbCar.Items.Add("FZ50")
        cmbCar.Items.Add("UF GTR")
        cmbCar.Items.Add("XF GTR")
        cmbCar.Items.Add("XR GTR")
        cmbCar.Items.Add("FXO GTR")
        cmbCar.Items.Add("FZ50 GTR")
        cmbCar.Items.Add("Formula XR")
        cmbCar.Items.Add("Formula V8")
        cmbCar.Items.Add("BMW Sauber")

        'Speed Directions
        cmbSPEED_DIRECTION.Items.Add("Left")
        cmbSPEED_DIRECTION.Items.Add("Right")
        cmbSPEED_DIRECTION.Items.Add("Digital")
        cmbSPEED_DIRECTION.Items.Add("Digital & Left")
        cmbSPEED_DIRECTION.Items.Add("Digital & Right")
        cmbSPEED_DIRECTION.Items.Add("Width Left")
        cmbSPEED_DIRECTION.Items.Add("Width Right")
        cmbSPEED_DIRECTION.Items.Add("Height Up")
        cmbSPEED_DIRECTION.Items.Add("Height Down")

        'RPM Directions
        cmbRPM_DIRECTION.Items.Add("Left")
        cmbRPM_DIRECTION.Items.Add("Right")
        cmbRPM_DIRECTION.Items.Add("Digital")
        cmbRPM_DIRECTION.Items.Add("Digital & Left")
        cmbRPM_DIRECTION.Items.Add("Digital & Right")
        cmbRPM_DIRECTION.Items.Add("Width Left")
        cmbRPM_DIRECTION.Items.Add("Width Right")
        cmbRPM_DIRECTION.Items.Add("Height Up")
        cmbRPM_DIRECTION.Items.Add("Height Down")

        'Gear Directions
        cmbGEAR_DIRECTION.Items.Add("Left")
        cmbGEAR_DIRECTION.Items.Add("Right")
        cmbGEAR_DIRECTION.Items.Add("Digital")
        cmbGEAR_DIRECTION.Items.Add("Digital & Left")
        cmbGEAR_DIRECTION.Items.Add("Digital & Right")
        cmbGEAR_DIRECTION.Items.Add("Width Left")
        cmbGEAR_DIRECTION.Items.Add("Width Right")
        cmbGEAR_DIRECTION.Items.Add("Height Up")
        cmbGEAR_DIRECTION.Items.Add("Height Down")

        'Fuel Directions
        cmbFUEL_DIRECTION.Items.Add("Left")
        cmbFUEL_DIRECTION.Items.Add("Right")
        cmbFUEL_DIRECTION.Items.Add("Digital")
        cmbFUEL_DIRECTION.Items.Add("Digital & Left")
        cmbFUEL_DIRECTION.Items.Add("Digital & Right")
        cmbFUEL_DIRECTION.Items.Add("Width Left")
        cmbFUEL_DIRECTION.Items.Add("Width Right")
        cmbFUEL_DIRECTION.Items.Add("Height Up")
        cmbFUEL_DIRECTION.Items.Add("Height Down")

        'Turbo Directions
        cmbTURBO_DIRECTION.Items.Add("Left")
        cmbTURBO_DIRECTION.Items.Add("Right")
        cmbTURBO_DIRECTION.Items.Add("Digital")
        cmbTURBO_DIRECTION.Items.Add("Digital & Left")
        cmbTURBO_DIRECTION.Items.Add("Digital & Right")
        cmbTURBO_DIRECTION.Items.Add("Width Left")
        cmbTURBO_DIRECTION.Items.Add("Width Right")
        cmbTURBO_DIRECTION.Items.Add("Height Up")
        cmbTURBO_DIRECTION.Items.Add("Height Down")

        'Speed Typ
        cmbSPEED_TYP.Items.Add("mph")
        cmbSPEED_TYP.Items.Add("km/h")

        IniFile = New IniReader(My.Application.Info.DirectoryPath & "\Configurator.ini")
        ' With the default "", a start with no LFS_PATH stored falls through to the folder prompt
        ' below.
        txtLFSDir.Text = IniFile.ReadString("Global", "LFS_PATH", "")
        ' If the prompt gives an empty path, nothing is written, so the prompt appears again at
        ' the next start.
        If txtLFSDir.Text = "" Then
            Folder1.ShowDialog()
            txtLFSDir.Text = Folder1.SelectedPath
            If txtLFSDir.Text <> "" Then
                IniFile.Write("Global", "LFS_PATH", txtLFSDir.Text)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Shows the picture of the chosen car and selects its gauge folder, then calls INILesen.
    ''' </summary>
    Private Sub cmbCar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCar.SelectedIndexChanged
        ' The match is on the displayed text, so each Case label must equal the string added to
        ' cmbCar in frmStart_Load exactly. A name with no matching Case leaves PictureBox1 and
        ' GaugesFolder as they were, and INILesen still runs.
        Select Case cmbCar.Text
            Case "XF GTI"
                ' Load throws if the image file is missing from the Grafik folder under the
                ' program directory.
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_xf_gti.gif")
                ' Each folder name is "Gauges" plus a three-character car code; for example, "XR
                ' GT Turbo" gives "GaugesXRT".
                GaugesFolder = "GaugesXFG"
            Case "XR GT"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_xr_gt.gif")
                GaugesFolder = "GaugesXRG"
            Case "XR GT Turbo"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_xr_gt_turbo.gif")
                GaugesFolder = "GaugesXRT"
            Case "RB4 GT"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_rb4_gt.gif")
                GaugesFolder = "GaugesRB4"
            Case "FXO Turbo"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_fxo_turbo.gif")
                GaugesFolder = "GaugesFXO"
            Case "LX4"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_lx4.gif")
                GaugesFolder = "GaugesLX4"
            Case "LX6"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_lx6.gif")
                GaugesFolder = "GaugesLX6"
            Case "MRT5"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_mrt5.gif")
                GaugesFolder = "GaugesMRT"
            Case "UF 1000"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_uf1000.gif")
                GaugesFolder = "GaugesUF1"
            Case "Raceabout"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_raceabout.gif")
                GaugesFolder = "GaugesRAC"
            Case "FZ50"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_fz50.gif")
                GaugesFolder = "GaugesFZ5"
            Case "UF GTR"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_uf_gtr.gif")
                GaugesFolder = "GaugesUFR"
            Case "XF GTR"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_xf_gtr.gif")
                GaugesFolder = "GaugesXFR"
            Case "XR GTR"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_xr_gtr.gif")
                GaugesFolder = "GaugesXRR"
            Case "FXO GTR"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_fxo_gtr.gif")
                GaugesFolder = "GaugesFXR"
            Case "FZ50 GTR"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_fz50_gtr.gif")
                GaugesFolder = "GaugesFZR"
            Case "Formula XR"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_f_xr.gif")
                GaugesFolder = "GaugesFOX"
            Case "Formula V8"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_f_v8.gif")
                GaugesFolder = "GaugesFO8"
            Case "BMW Sauber"
                PictureBox1.Load((My.Application.Info.DirectoryPath) & "/Grafik/content_bf1.gif")
                GaugesFolder = "GaugesBF1"
        End Select

        ' This runs after GaugesFolder has been assigned for the chosen car, and also when no Case
        ' matched.
        INILesen()
    End Sub

#End Region

#Region "Render"

    Private bolRunning As Boolean
    Private bolClosing As Boolean

    ''' <summary>
    ''' Draws the gauge of the selected tab into PictureBox2 until Stop Render or the closing window
    ''' ends the loop: the face from SECTION_Gauge.png, and over it the needle from
    ''' SECTION_Needle.png turned about the box's centre by the scroll bar's angle.
    ''' </summary>
    Private Sub Start()
        Dim presentParams As New PresentParameters
        Dim dxDevice As Device
        Dim texGauge As Texture
        Dim texNeedle As Texture
        Dim dxSprite As Sprite
        Dim strGauge As String
        Dim sizBox As SizeF
        Dim pntCenter As PointF

        presentParams.Windowed = True
        presentParams.SwapEffect = SwapEffect.Discard
        dxDevice = New Device(0, DeviceType.Hardware, PictureBox2, CreateFlags.SoftwareVertexProcessing, presentParams)

        ' The textures lie in the car's gauge folder, beside its gauges.ini, named after the
        ' gauge's section: SPEED, RPM, FUEL or TURBO.
        strGauge = txtLFSDir.Text + "\Gauges\" + GaugesFolder + "\" + UCase(TabControl1.SelectedTab.Text)
        texGauge = TextureLoader.FromFile(dxDevice, strGauge + "_Gauge.png")
        texNeedle = TextureLoader.FromFile(dxDevice, strGauge + "_Needle.png")
        dxSprite = New Sprite(dxDevice)
        sizBox = New SizeF(PictureBox2.ClientSize.Width, PictureBox2.ClientSize.Height)
        pntCenter = New PointF(sizBox.Width / 2, sizBox.Height / 2)

        ' Set only now, so that a missing texture leaves no preview marked as running.
        bolRunning = True
        ' DoEvents lets the window run: the scroll bar moves, and Stop Render or closing the window
        ' clears bolRunning.
        Do While bolRunning
            dxDevice.Clear(ClearFlags.Target, Color.Black, 1.0F, 0)
            dxDevice.BeginScene()
            dxSprite.Begin(SpriteFlags.AlphaBlend)
            dxSprite.Draw2D(texGauge, Rectangle.Empty, sizBox, pntCenter, 0, pntCenter, Color.White)
            ' The scroll bar counts hundredths of a degree. A positive angle turns the needle
            ' counter-clockwise, while the sprite turns clockwise, hence the minus.
            dxSprite.Draw2D(texNeedle, Rectangle.Empty, sizBox, pntCenter, -scroll.Value / 100 * Math.PI / 180, pntCenter, Color.White)
            dxSprite.End()
            dxDevice.EndScene()
            dxDevice.Present()
            Windows.Forms.Application.DoEvents()
        Loop

        dxSprite.Dispose()
        texNeedle.Dispose()
        texGauge.Dispose()
        dxDevice.Dispose()
        ' Posted now, the close runs once the Start Render handler, which still reads the tabs,
        ' has returned.
        If bolClosing Then BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Close))
    End Sub

    ''' <summary>
    ''' Closing the window during a preview first ends the render loop, and Start closes the window
    ''' again when it has finished.
    ''' </summary>
    Private Sub frmStart_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If bolRunning Then
            e.Cancel = True
            bolRunning = False
            bolClosing = True
        End If
    End Sub

#End Region

End Class
