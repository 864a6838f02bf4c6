''' <summary>
''' Displays a 20x20 spinning-circle animation by cycling ten bitmap frames in a PictureBox on each
''' timer tick, and a static image while idle. Load fills the frame list and sets the static
''' background. StartCircle clears that background, resets the counter and starts the timer, and
''' each tick advances the index modulo the frame count. StopCircle halts the timer and restores the
''' static image. The shown property maps true and false onto these two calls, and reports the
''' timer's state, so StartCircle must come after Load has filled the list.
''' </summary>
Public Class Circle_20x20
    Private iCount As Integer
    Private iCountEnd As Integer
    Private bSize As New Size(20, 20)
    Private ListFrames As New List(Of Bitmap)

    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        iCount += 1
        ' Keeps the index in range: from -1 the ticks show frames 0 to 9, then 10 Mod 10 wraps
        ' back to 0.
        iCount = iCount Mod iCountEnd

        PictureBox1.Image = ListFrames.Item(iCount)
    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        ' Any resize attempt snaps the control back to 20x20, the size of every frame.
        MyBase.Size = bSize
    End Sub


#Region "Public Functions"


    Private Sub Circle_20x20_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.BackgroundImage = Startup.ImageResources.Static20
        ListFrames.Add(Startup.ImageResources.Rotate1_20)
        ListFrames.Add(Startup.ImageResources.Rotate2_20)

        ListFrames.Add(Startup.ImageResources.Rotate3_20)
        ListFrames.Add(Startup.ImageResources.Rotate4_20)
        ListFrames.Add(Startup.ImageResources.Rotate5_20)
        ListFrames.Add(Startup.ImageResources.Rotate6_20)
        ListFrames.Add(Startup.ImageResources.Rotate7_20)
        ListFrames.Add(Startup.ImageResources.Rotate8_20)
        ListFrames.Add(Startup.ImageResources.Rotate9_20)
        ListFrames.Add(Startup.ImageResources.Rotate10_20)
    End Sub

    ''' <summary>
    ''' Start Looping the Circle Animation
    ''' </summary>
    Public Sub StartCircle()

        Visible = True

        PictureBox1.BackgroundImage = Nothing
        iCountEnd = ListFrames.Count
        ' Resetting to -1 makes the first tick show frame 0, even when restarting mid-spin.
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
        ' Clears the last frame shown, or it would hide the restored static image.
        PictureBox1.Image = Nothing
        PictureBox1.BackgroundImage = Startup.ImageResources.Static20

        Visible = False
    End Sub

    ''' <summary>
    ''' The colour behind the circle's frames.
    ''' </summary>
    Public Property Circle_Color As Color
        Get
            Return PictureBox1.BackColor
        End Get
        Set(value As Color)
            ' The frames draw over this colour, so it shows through their transparent pixels and
            ' around the static image.
            PictureBox1.BackColor = value
        End Set
    End Property

    ''' <summary>
    ''' Whether the circle is shown and turning: setting it starts or stops the animation.
    ''' </summary>
    Public Property shown As Boolean
        Get
            ' True only while the timer runs, that is, between StartCircle and StopCircle.
            Return Timer1.Enabled
        End Get
        Set(value As Boolean)
            ' Setting True while already spinning still restarts the animation from frame 0.
            If value Then StartCircle() Else StopCircle()
        End Set
    End Property

#End Region

End Class
