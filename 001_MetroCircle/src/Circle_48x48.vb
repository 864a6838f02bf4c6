' This is the 48x48 twin of the 40x40 spinner, using the 48-pixel static and rotation images. Load
' fills the frame list, StartCircle makes Timer1 cycle the frames, and StopCircle hides the
' control again with the static image restored. The tick handler needs the imageCount that
' StartCircle sets, because it is zero before that.
Imports Startup
Public Class Circle_48x48
    Private counter As Integer
    Private imageCount As Integer
    Private fixedSize As New Size(48, 48)
    Private frames As New List(Of Bitmap)

    Private Sub Circle_48x48_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        PictureBox1.BackgroundImage = ImageResources.Static48
        frames.Add(ImageResources.Rotate1_48)
        frames.Add(ImageResources.Rotate2_48)
        frames.Add(ImageResources.Rotate3_48)
        frames.Add(ImageResources.Rotate4_48)
        frames.Add(ImageResources.Rotate5_48)
        frames.Add(ImageResources.Rotate6_48)
        frames.Add(ImageResources.Rotate7_48)
        frames.Add(ImageResources.Rotate8_48)
        frames.Add(ImageResources.Rotate9_48)
        frames.Add(ImageResources.Rotate10_48)

    End Sub

    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)
        ' Assigning Size here undoes any outside resize, so the control always stays 48x48.
        Me.Size = fixedSize
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' The Mod keeps the index between 0 and imageCount - 1, so frames loop endlessly.
        counter = (counter + 1) Mod imageCount
        PictureBox1.Image = frames(counter)

    End Sub

    Public Sub StartCircle()
        Visible = True
        PictureBox1.BackgroundImage = Nothing
        imageCount = frames.Count
        ' -1 makes the first tick land on index 0 rather than skipping the first frame.
        counter = -1
        Timer1.Start()
    End Sub

    Public Sub StopCircle()
        Timer1.Stop()
        imageCount = frames.Count
        counter = -1
        PictureBox1.Image = Nothing
        ' The static image goes back in as the background, so it is showing the next time the
        ' control is made visible.
        PictureBox1.BackgroundImage = ImageResources.Static48
        Visible = False
    End Sub
End Class
