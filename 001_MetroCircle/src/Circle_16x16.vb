''' <summary>
''' Displays a 16x16 spinning-circle animation by cycling ten bitmap frames in a PictureBox on each
''' timer tick, and a static image while idle. Load fills the frame list and sets the static
''' background. StartCircle clears that background, resets the counter and starts the timer. Each
''' tick then advances the index modulo the frame count. StopCircle halts the timer and restores the
''' static image, so StartCircle must come after Load has filled the list.
''' </summary>
Public Class Circle_16x16
    Private iCount As Integer
    Private iCountEnd As Integer
    Private bSize As New Size(16, 16)
    Private ListFrames As New List(Of Bitmap)

    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        iCount += 1
        ' Wraps the index so frames repeat endlessly: with ten frames, 9 + 1 = 10 and 10 Mod 10 =
        ' 0.
        iCount = iCount Mod iCountEnd

        PictureBox1.Image = ListFrames.Item(iCount)
    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        ' Any resize attempt snaps the control back to 16x16, the size of every frame.
        MyBase.Size = bSize
    End Sub


#Region "Public Functions"

    Private Sub Circle_16x16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.BackgroundImage = Startup.ImageResources.Static16
        ListFrames.Add(Startup.ImageResources.Rotate1_16)
        ListFrames.Add(Startup.ImageResources.Rotate2_16)

        ListFrames.Add(Startup.ImageResources.Rotate3_16)
        ListFrames.Add(Startup.ImageResources.Rotate4_16)
        ListFrames.Add(Startup.ImageResources.Rotate5_16)
        ListFrames.Add(Startup.ImageResources.Rotate6_16)
        ListFrames.Add(Startup.ImageResources.Rotate7_16)
        ListFrames.Add(Startup.ImageResources.Rotate8_16)
        ListFrames.Add(Startup.ImageResources.Rotate9_16)
        ListFrames.Add(Startup.ImageResources.Rotate10_16)
    End Sub

    ''' <summary>
    ''' Start Looping the Circle Animation
    ''' </summary>
    Public Sub StartCircle()

        Visible = True

        ' Removes the static image so it doesn't show behind the rotating frames.
        PictureBox1.BackgroundImage = Nothing
        iCountEnd = ListFrames.Count
        ' Starts at -1 so the first tick's increment shows frame 0.
        iCount = -1
        Timer1.Start()

    End Sub

    ''' <summary>
    ''' Stop looping the Circle Animation
    ''' </summary>
    Public Sub StopCircle()
        Timer1.Stop()

        iCountEnd = ListFrames.Count
        iCount = -1
        ' Clears the last frame shown, or it would cover the restored static image.
        PictureBox1.Image = Nothing
        PictureBox1.BackgroundImage = Startup.ImageResources.Static16

        Visible = False
    End Sub

#End Region

End Class
