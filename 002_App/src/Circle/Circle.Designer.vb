Namespace Circle
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Circle
    Inherits System.Windows.Forms.UserControl

    'Circle overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Circle))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "spinner_00.png")
        Me.ImageList1.Images.SetKeyName(1, "spinner_01.png")
        Me.ImageList1.Images.SetKeyName(2, "spinner_02.png")
        Me.ImageList1.Images.SetKeyName(3, "spinner_03.png")
        Me.ImageList1.Images.SetKeyName(4, "spinner_04.png")
        Me.ImageList1.Images.SetKeyName(5, "spinner_05.png")
        Me.ImageList1.Images.SetKeyName(6, "spinner_06.png")
        Me.ImageList1.Images.SetKeyName(7, "spinner_07.png")
        Me.ImageList1.Images.SetKeyName(8, "spinner_08.png")
        Me.ImageList1.Images.SetKeyName(9, "spinner_09.png")
        Me.ImageList1.Images.SetKeyName(10, "spinner_10.png")
        Me.ImageList1.Images.SetKeyName(11, "spinner_11.png")
        Me.ImageList1.Images.SetKeyName(12, "spinner_12.png")
        Me.ImageList1.Images.SetKeyName(13, "spinner_13.png")
        Me.ImageList1.Images.SetKeyName(14, "spinner_14.png")
        '
        'Timer1
        '
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Circle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Circle"
        Me.Size = New System.Drawing.Size(16, 16)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
End Namespace
