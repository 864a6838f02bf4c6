Imports System.Reflection
Imports Xunit

Public Class CircleTests
    Private Shared Function Member(c As Control, name As String) As Object
        Return c.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(c)
    End Function

    Private Shared Function Art(name As String) As Bitmap
        Return GetType(Circle_16x16).Assembly.GetType("Startup.ImageResources").GetProperty(name, BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
    End Function

    Private Shared Sub Tick(t As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(t, {EventArgs.Empty})
    End Sub

    <Theory>
    <InlineData(GetType(Circle_16x16), 16)>
    <InlineData(GetType(Circle_20x20), 20)>
    <InlineData(GetType(Circle_24x24), 24)>
    <InlineData(GetType(Circle_32x32), 32)>
    <InlineData(GetType(Circle_40x40), 40)>
    <InlineData(GetType(Circle_48x48), 48)>
    <InlineData(GetType(Circle_64x64), 64)>
    Public Sub SpinnerCyclesStopsAndKeepsItsSize(kind As Type, n As Integer)
        Using host As New Form()
            Dim circle As Object = Activator.CreateInstance(kind)
            host.Controls.Add(circle)
            host.Show()
            Application.DoEvents()
            Dim picture As PictureBox = Member(circle, "PictureBox1")
            Dim timer As Timer = Member(circle, "Timer1")
            Assert.Same(Art("Static" & n), picture.BackgroundImage)

            circle.StartCircle()
            timer.Stop()
            Assert.True(circle.Visible)
            Assert.Null(picture.BackgroundImage)
            For k As Integer = 1 To 11
                Tick(timer)
                Assert.Same(Art("Rotate" & ((k - 1) Mod 10 + 1) & "_" & n), picture.Image)
            Next

            circle.StopCircle()
            Assert.False(timer.Enabled)
            Assert.False(circle.Visible)
            Assert.Null(picture.Image)
            Assert.Same(Art("Static" & n), picture.BackgroundImage)

            circle.Size = New Size(n * 2, n + 5)
            Assert.Equal(New Size(n, n), circle.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ShownTurnsTheCircleAndColourIsBehindItsFrames()
        Using host As New Form()
            Dim circle As New Circle_20x20 With {.Circle_Color = Color.LightGreen}
            host.Controls.Add(circle)
            host.Show()
            Application.DoEvents()
            Assert.Equal(Color.LightGreen, CType(Member(circle, "PictureBox1"), PictureBox).BackColor)
            circle.shown = True
            Assert.True(circle.shown)
            Assert.True(circle.Visible)
            circle.shown = False
            Assert.False(circle.shown)
            Assert.False(circle.Visible)
        End Using
    End Sub
End Class
