' Shows a 32 by 32 busy indicator by cycling ten rotating-circle bitmaps through a picture box on
' each timer tick. Load sets a static background image and fills the frame list. StartCircle
' clears that background, captures the frame count and starts the timer. StopCircle halts the
' timer, clears the frame, restores the static image and hides the control.
Imports Startup

Public Class Circle_32x32
    Private AnimateCount As Integer
    Private AnimateMaxCount As Integer
    Private CircleSize As Size
    Private CircleBitmap As List(Of Bitmap)

    Private Sub Animate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        AnimateCount += 1
        ' Mod keeps the index between 0 and count-1: from the reset value -1, the first tick lands
        ' on frame 0, and an index of 10 with ten frames wraps back to 0.
        AnimateCount = AnimateCount Mod AnimateMaxCount
        Me.PictureBox1.Image = CircleBitmap.Item(AnimateCount)
    End Sub

    Private Sub Circle_32x32_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Define Static Image and preload some images
        Me.PictureBox1.BackgroundImage = ImageResources.Static32
        ' Frames are stored in rotation order, because each tick selects its frame by list
        ' position.
        Me.CircleBitmap.Add(ImageResources.Rotate1_32)
        Me.CircleBitmap.Add(ImageResources.Rotate2_32)
        Me.CircleBitmap.Add(ImageResources.Rotate3_32)
        Me.CircleBitmap.Add(ImageResources.Rotate4_32)
        Me.CircleBitmap.Add(ImageResources.Rotate5_32)
        Me.CircleBitmap.Add(ImageResources.Rotate6_32)
        Me.CircleBitmap.Add(ImageResources.Rotate7_32)
        Me.CircleBitmap.Add(ImageResources.Rotate8_32)
        Me.CircleBitmap.Add(ImageResources.Rotate9_32)
        Me.CircleBitmap.Add(ImageResources.Rotate10_32)
    End Sub

    ''' <summary>
    ''' Every resize is undone by restoring CircleSize, so the control keeps its fixed 32 by 32
    ''' size.
    ''' </summary>
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        'fix resizing
        Me.Size = Me.CircleSize
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()

        'Variable Init
        Me.AnimateCount = -1
        Me.AnimateMaxCount = 0

        Me.CircleSize = New Size(32, 32)
        Me.CircleBitmap = New List(Of Bitmap)
    End Sub

    Public Sub StartCircle()
        Me.Visible = True
        Me.PictureBox1.BackgroundImage = Nothing
        'Load Bitmap for animation and initialize 
        Me.AnimateMaxCount = Me.CircleBitmap.Count
        'SetTimer 
        Me.AnimateCount = -1
        Me.Timer1.Start()
    End Sub

    Public Sub StopCircle()
        'Unload Bitmap 
        Me.Timer1.Stop()
        Me.AnimateMaxCount = Me.CircleBitmap.Count
        Me.AnimateCount = -1
        Me.PictureBox1.Image = Nothing
        ' The static image is put back before hiding, so it is in place if the control is shown
        ' again.
        Me.PictureBox1.BackgroundImage = ImageResources.Static32
        Me.Visible = False
    End Sub

End Class
