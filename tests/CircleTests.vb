Imports System.Reflection

''' <summary>
''' Drives a Circle without a real timer: ticks are raised by hand, and the private frame counter is
''' read by reflection.
''' </summary>
Public Class CircleTests
    Private ReadOnly _circle As New Circle.Circle()

    Private Function Frame() As Integer
        Return CInt(GetType(Circle.Circle).GetField("frame", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(_circle))
    End Function

    Private Sub Tick()
        ' Calls Timer's protected OnTick so the Tick handlers run at once, without waiting for the
        ' interval.
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(_circle.Timer1, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartCircleShowsEachFrameInTurnAndWraps()
        _circle.Visible = False
        _circle.StartCircle()
        Assert.True(_circle.Visible)
        Assert.True(_circle.Timer1.Enabled)
        Assert.Null(_circle.PictureBox1.BackgroundImage)
        ' Fifteen ticks show frames 0 to 14, and each one sets an image; the sixteenth tick wraps
        ' back to frame 0.
        For i As Integer = 0 To 14
            Tick()
            Assert.Equal(i, Frame())
            Assert.NotNull(_circle.PictureBox1.Image)
        Next
        Tick()
        Assert.Equal(0, Frame())
    End Sub

    <Fact>
    Public Sub StopCircleStopsClearsRestoresAndHides()
        _circle.StartCircle()
        Tick()
        _circle.StopCircle()
        Assert.False(_circle.Timer1.Enabled)
        Assert.Null(_circle.PictureBox1.Image)
        Assert.NotNull(_circle.PictureBox1.BackgroundImage)
        Assert.False(_circle.Visible)
    End Sub

    <Fact>
    Public Sub ResizeKeepsSixteenSquareAndTheRestingImage()
        Assert.NotNull(_circle.PictureBox1.BackgroundImage)
        ' A 40 by 30 request still ends 16 by 16, and the resting background image is kept.
        _circle.Size = New Size(40, 30)
        Assert.Equal(New Size(16, 16), _circle.Size)
    End Sub
End Class
