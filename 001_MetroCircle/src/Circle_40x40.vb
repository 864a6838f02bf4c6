' A fixed 40x40 spinner shows a static image until StartCircle makes Timer1 step a PictureBox
' through the ten rotation frames loaded at Load; StopCircle stops the timer, restores the static
' image and hides the control. imageCount stays zero until StartCircle or StopCircle sets it, so
' the timer must not tick before then.
Imports Startup
Public Class Circle_40x40
    Private counter As Integer
    Private imageCount As Integer
    Private fixedSize As New Size(40, 40)
    Private frames As New List(Of Bitmap)

    Private Sub Circle_40x40_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.BackgroundImage = ImageResources.Static40
        frames.Add(ImageResources.Rotate1_40)
        frames.Add(ImageResources.Rotate2_40)
        frames.Add(ImageResources.Rotate3_40)
        frames.Add(ImageResources.Rotate4_40)
        frames.Add(ImageResources.Rotate5_40)
        frames.Add(ImageResources.Rotate6_40)
        frames.Add(ImageResources.Rotate7_40)
        frames.Add(ImageResources.Rotate8_40)
        frames.Add(ImageResources.Rotate9_40)
        frames.Add(ImageResources.Rotate10_40)
    End Sub

    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)
        ' Forcing the size back on every resize pins the control at 40x40.
        Me.Size = fixedSize
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Starting from -1, the first tick shows frame 0; with ten frames, counter 9 wraps to (9 +
        ' 1) Mod 10 = 0.
        counter = (counter + 1) Mod imageCount
        PictureBox1.Image = frames(counter)

    End Sub

    Public Sub StartCircle()
        Visible = True
        ' The background is cleared so only the rotating Image is drawn.
        PictureBox1.BackgroundImage = Nothing
        imageCount = frames.Count
        counter = -1
        Timer1.Start()
    End Sub

    Public Sub StopCircle()
        ' The timer stops first so no later tick can put a frame back after the image is cleared.
        Timer1.Stop()
        imageCount = frames.Count
        counter = -1
        PictureBox1.Image = Nothing
        PictureBox1.BackgroundImage = ImageResources.Static40
        Visible = False
    End Sub
End Class
