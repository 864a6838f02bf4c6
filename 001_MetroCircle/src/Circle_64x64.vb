''' <summary>
''' Animates a 64x64 spinning circle. Load fills CircleArray with ten rotation frames and shows a
''' static image. StartCircle shows the control, clears that image and starts Timer1, whose ticks
''' cycle the frames. StopCircle stops the timer, resets the frame state and restores the static
''' image before hiding. With an empty list, Cycle would be zero and the tick's Mod would throw.
''' </summary>
Public Class Circle_64x64
    Private ViewNum As Integer
    Private Cycle As Integer
    Private CSize As New Size(64, 64)

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' With ten frames, index 9 wraps to (9 + 1) Mod 10 = 0.
        ViewNum = (ViewNum + 1) Mod Cycle
        PictureBox1.Image = CircleArray(ViewNum)
    End Sub

    Private CircleArray As New List(Of Bitmap)
    Private Sub Circle_64x64_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.BackgroundImage = Startup.ImageResources.Static64
        CircleArray.Add(Startup.ImageResources.Rotate1_64)
        CircleArray.Add(Startup.ImageResources.Rotate2_64)
        CircleArray.Add(Startup.ImageResources.Rotate3_64)
        CircleArray.Add(Startup.ImageResources.Rotate4_64)
        CircleArray.Add(Startup.ImageResources.Rotate5_64)
        CircleArray.Add(Startup.ImageResources.Rotate6_64)
        CircleArray.Add(Startup.ImageResources.Rotate7_64)
        CircleArray.Add(Startup.ImageResources.Rotate8_64)
        CircleArray.Add(Startup.ImageResources.Rotate9_64)
        CircleArray.Add(Startup.ImageResources.Rotate10_64)
    End Sub
    Public Sub StartCircle()
        Me.Visible = True
        Me.PictureBox1.BackgroundImage = Nothing
        Cycle = CircleArray.Count
        ' Starting at -1 makes the first tick show frame 0.
        ViewNum = -1
        Timer1.Start()
    End Sub
    Public Sub StopCircle()
        Timer1.Stop()
        Cycle = CircleArray.Count
        ViewNum = -1
        PictureBox1.Image = Nothing
        PictureBox1.BackgroundImage = Startup.ImageResources.Static64
        Me.Visible = False
    End Sub
    Protected Overrides Sub OnResize(e As System.EventArgs)
        ' Any resize snaps the control back to 64x64, the frame size.
        Me.Size = CSize
    End Sub
End Class
