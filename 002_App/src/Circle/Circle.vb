Namespace Circle
Public Class Circle
    Dim frame As Integer
    Dim total As Integer
    Dim sz As New Size(16, 16)

    Private Sub Circle_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        PictureBox1.BackgroundImage = App.Resources.staticcircle
    End Sub

    ''' <summary>
    ''' Every resize snaps the control back to 16 by 16 before the base class raises Resize, so the
    ''' handler above runs at that fixed size.
    ''' </summary>
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        Size = sz
        MyBase.OnResize(e)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Wraps after the last image; with 15 images, frame 14 goes back to 0.
        frame = (frame + 1) Mod total
        PictureBox1.Image = ImageList1.Images(frame)
    End Sub

    ''' <summary>
    ''' Shows the control and clears the static background, so only the timer's frames are drawn,
    ''' cycling through every image in ImageList1.
    ''' </summary>
    Public Sub StartCircle()
        Visible = True
        PictureBox1.BackgroundImage = Nothing

        ' The tick's Mod needs this count, so StartCircle must run before the timer ticks.
        total = ImageList1.Images.Count
        ' Start at -1 so the first tick's increment shows image 0.
        frame = -1
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Undoes StartCircle: stops ticking, resets the counters, restores the static image and hides
    ''' the control.
    ''' </summary>
    Public Sub StopCircle()
        Timer1.Stop()
        total = ImageList1.Images.Count
        frame = -1

        PictureBox1.Image = Nothing
        PictureBox1.BackgroundImage = App.Resources.staticcircle
        Visible = False
    End Sub
End Class

Public Class Class1

End Class
End Namespace
