' Stand-in for Managed DirectX (Direct3D 9 and D3DX), which is Windows only and served by no
' registry. It holds only what frmStart.Start calls, under the same names, and draws with
' System.Drawing: a device renders into a back buffer and Present shows it as its control's
' BackgroundImage, where it can also be read back.
Namespace Microsoft.DirectX.Direct3D

    Public Enum DeviceType
        Hardware = 1
    End Enum

    Public Enum CreateFlags
        SoftwareVertexProcessing = 32
    End Enum

    Public Enum SwapEffect
        Discard = 1
    End Enum

    Public Enum ClearFlags
        Target = 1
    End Enum

    Public Enum SpriteFlags
        AlphaBlend = 16
    End Enum

    Public Class PresentParameters
        Public Windowed As Boolean
        Public SwapEffect As SwapEffect
    End Class

    Public Class Device
        Implements IDisposable

        Private ctlTarget As System.Windows.Forms.Control
        Friend BackBuffer As Bitmap

        Public Sub New(ByVal adapter As Integer, ByVal deviceType As DeviceType, ByVal renderWindow As System.Windows.Forms.Control, ByVal behaviorFlags As CreateFlags, ByVal ParamArray presentationParameters As PresentParameters())
            ctlTarget = renderWindow
            BackBuffer = New Bitmap(renderWindow.ClientSize.Width, renderWindow.ClientSize.Height)
        End Sub

        Public Sub Clear(ByVal flags As ClearFlags, ByVal color As Color, ByVal zdepth As Single, ByVal stencil As Integer)
            Using g As Graphics = Graphics.FromImage(BackBuffer)
                g.Clear(color)
            End Using
        End Sub

        ' A scene only brackets the drawing calls; the sprite draws straight into the back buffer.
        Public Sub BeginScene()
        End Sub

        Public Sub EndScene()
        End Sub

        ''' <summary>
        ''' Shows a copy of the back buffer on the control, then waits for about one screen refresh,
        ''' as a windowed device does by default.
        ''' </summary>
        Public Sub Present()
            Dim old As Image = ctlTarget.BackgroundImage
            ctlTarget.BackgroundImage = New Bitmap(BackBuffer)
            If old IsNot Nothing Then old.Dispose()
            System.Threading.Thread.Sleep(15)
        End Sub

        ' The last presented frame stays on the control.
        Public Sub Dispose() Implements IDisposable.Dispose
            BackBuffer.Dispose()
        End Sub
    End Class

    Public Class Texture
        Implements IDisposable

        Friend Picture As Bitmap

        Friend Sub New(ByVal picture As Bitmap)
            Me.Picture = picture
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Picture.Dispose()
        End Sub
    End Class

    Public NotInheritable Class TextureLoader
        ''' <summary>
        ''' Reads the file through file I/O, so that a path with backslashes works under Mono with
        ''' MONO_IOMAP=all. A missing file throws.
        ''' </summary>
        Public Shared Function FromFile(ByVal device As Device, ByVal srcFile As String) As Texture
            Using stream As New IO.MemoryStream(IO.File.ReadAllBytes(srcFile)), img As Image = Image.FromStream(stream)
                Return New Texture(New Bitmap(img))
            End Using
        End Function
    End Class

    Public Class Sprite
        Implements IDisposable

        Private devTarget As Device
        Private g As Graphics

        Public Sub New(ByVal device As Device)
            devTarget = device
        End Sub

        ' Drawing always blends by the texture's alpha.
        Public Sub Begin(ByVal flags As SpriteFlags)
            g = Graphics.FromImage(devTarget.BackBuffer)
        End Sub

        ''' <summary>
        ''' Draws srcRectangle of the texture (all of it when empty) scaled to destinationSize, with
        ''' its point rotationCenter placed at position and turned about it by rotationAngle radians,
        ''' clockwise on screen. The colour is not applied: the texture is drawn as it is.
        ''' </summary>
        Public Sub Draw2D(ByVal srcTexture As Texture, ByVal srcRectangle As Rectangle, ByVal destinationSize As SizeF, ByVal rotationCenter As PointF, ByVal rotationAngle As Single, ByVal position As PointF, ByVal color As Color)
            If srcRectangle.IsEmpty Then srcRectangle = New Rectangle(Point.Empty, srcTexture.Picture.Size)
            g.ResetTransform()
            g.TranslateTransform(position.X, position.Y)
            g.RotateTransform(CSng(rotationAngle * 180 / Math.PI))
            g.TranslateTransform(-rotationCenter.X, -rotationCenter.Y)
            g.DrawImage(srcTexture.Picture, New RectangleF(PointF.Empty, destinationSize), srcRectangle, GraphicsUnit.Pixel)
        End Sub

        Public Sub [End]()
            g.Dispose()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
