Imports System.ComponentModel
Imports Circle

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonUpdate = New System.Windows.Forms.Button()
        Me.PictureBoxUpdate = New System.Windows.Forms.PictureBox()
        Me.ButtonAbout = New System.Windows.Forms.Button()
        Me.PictureBoxAbout = New System.Windows.Forms.PictureBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.ProgressBar5 = New System.Windows.Forms.ProgressBar()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.ProgressBar6 = New System.Windows.Forms.ProgressBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Circle1 = New Circle.Circle()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BackgroundWorkerMD5 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorkerSHA1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorkerSHA256 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorkerSHA384 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorkerSHA512 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorkerCRC32 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorkerVerify = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorkerUpdate = New System.ComponentModel.BackgroundWorker()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(50, 20)
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.Text = "AppHashing"
        '
        'ButtonUpdate
        '
        Me.ButtonUpdate.Location = New System.Drawing.Point(292, 12)
        Me.ButtonUpdate.Size = New System.Drawing.Size(75, 23)
        Me.ButtonUpdate.Text = "Update"
        '
        'PictureBoxUpdate
        '
        Me.PictureBoxUpdate.Location = New System.Drawing.Point(292, 12)
        Me.PictureBoxUpdate.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxUpdate.Visible = False
        '
        'ButtonAbout
        '
        Me.ButtonAbout.Location = New System.Drawing.Point(373, 12)
        Me.ButtonAbout.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAbout.Text = "About"
        '
        'PictureBoxAbout
        '
        Me.PictureBoxAbout.Location = New System.Drawing.Point(373, 12)
        Me.PictureBoxAbout.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAbout.Visible = False
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(12, 50)
        Me.Button10.Size = New System.Drawing.Size(51, 23)
        Me.Button10.Text = "Button10"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(67, 50)
        Me.Button11.Size = New System.Drawing.Size(51, 23)
        Me.Button11.Text = "Button11"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(122, 50)
        Me.Button12.Size = New System.Drawing.Size(51, 23)
        Me.Button12.Text = "Button12"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(177, 50)
        Me.Button13.Size = New System.Drawing.Size(51, 23)
        Me.Button13.Text = "Button13"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(232, 50)
        Me.Button1.Size = New System.Drawing.Size(51, 23)
        Me.Button1.Text = "Button1"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(287, 50)
        Me.Button15.Size = New System.Drawing.Size(51, 23)
        Me.Button15.Text = "Button15"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(342, 50)
        Me.Button16.Size = New System.Drawing.Size(51, 23)
        Me.Button16.Text = "Button16"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(397, 50)
        Me.Button17.Size = New System.Drawing.Size(51, 23)
        Me.Button17.Text = "Button17"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(12, 80)
        Me.GroupBox1.Size = New System.Drawing.Size(436, 50)
        Me.GroupBox1.Text = "File"
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 19)
        Me.TextBox1.Size = New System.Drawing.Size(340, 20)
        Me.TextBox1.ReadOnly = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(352, 17)
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.Text = "Browse..."
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(12, 136)
        Me.GroupBox2.Size = New System.Drawing.Size(436, 210)
        Me.GroupBox2.Text = "Hash"
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.ProgressBar2)
        Me.Panel1.Controls.Add(Me.CheckBox3)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.ProgressBar3)
        Me.Panel1.Controls.Add(Me.CheckBox4)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.ProgressBar4)
        Me.Panel1.Controls.Add(Me.CheckBox5)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.ProgressBar5)
        Me.Panel1.Controls.Add(Me.CheckBox6)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.ProgressBar6)
        Me.Panel1.Controls.Add(Me.Label2)
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(3, 3)
        Me.CheckBox1.Size = New System.Drawing.Size(75, 20)
        Me.CheckBox1.Text = "MD5"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(84, 3)
        Me.TextBox2.Size = New System.Drawing.Size(240, 20)
        Me.TextBox2.ReadOnly = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(330, 3)
        Me.ProgressBar1.Size = New System.Drawing.Size(95, 20)
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(3, 31)
        Me.CheckBox2.Size = New System.Drawing.Size(75, 20)
        Me.CheckBox2.Text = "SHA-1"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(84, 31)
        Me.TextBox3.Size = New System.Drawing.Size(240, 20)
        Me.TextBox3.ReadOnly = True
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(330, 31)
        Me.ProgressBar2.Size = New System.Drawing.Size(95, 20)
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(3, 59)
        Me.CheckBox3.Size = New System.Drawing.Size(75, 20)
        Me.CheckBox3.Text = "SHA-256"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(84, 59)
        Me.TextBox4.Size = New System.Drawing.Size(240, 20)
        Me.TextBox4.ReadOnly = True
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(330, 59)
        Me.ProgressBar3.Size = New System.Drawing.Size(95, 20)
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(3, 87)
        Me.CheckBox4.Size = New System.Drawing.Size(75, 20)
        Me.CheckBox4.Text = "SHA-384"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(84, 87)
        Me.TextBox5.Size = New System.Drawing.Size(240, 20)
        Me.TextBox5.ReadOnly = True
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(330, 87)
        Me.ProgressBar4.Size = New System.Drawing.Size(95, 20)
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(3, 115)
        Me.CheckBox5.Size = New System.Drawing.Size(75, 20)
        Me.CheckBox5.Text = "SHA-512"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(84, 115)
        Me.TextBox6.Size = New System.Drawing.Size(240, 20)
        Me.TextBox6.ReadOnly = True
        '
        'ProgressBar5
        '
        Me.ProgressBar5.Location = New System.Drawing.Point(330, 115)
        Me.ProgressBar5.Size = New System.Drawing.Size(95, 20)
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(3, 143)
        Me.CheckBox6.Size = New System.Drawing.Size(75, 20)
        Me.CheckBox6.Text = "CRC32"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(84, 143)
        Me.TextBox8.Size = New System.Drawing.Size(240, 20)
        Me.TextBox8.ReadOnly = True
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Location = New System.Drawing.Point(330, 143)
        Me.ProgressBar6.Size = New System.Drawing.Size(95, 20)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(84, 171)
        Me.Label2.Size = New System.Drawing.Size(240, 16)
        Me.Label2.Text = "Look up SHA-512"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(12, 352)
        Me.GroupBox3.Size = New System.Drawing.Size(436, 80)
        Me.GroupBox3.Text = "Verify"
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.Button8)
        Me.GroupBox3.Controls.Add(Me.TextBox7)
        Me.GroupBox3.Controls.Add(Me.Button9)
        Me.GroupBox3.Controls.Add(Me.Button14)
        Me.GroupBox3.Controls.Add(Me.Circle1)
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton1.Size = New System.Drawing.Size(80, 20)
        Me.RadioButton1.Text = "Text"
        Me.RadioButton1.Checked = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(90, 19)
        Me.RadioButton2.Size = New System.Drawing.Size(80, 20)
        Me.RadioButton2.Text = "File"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(176, 17)
        Me.Button7.Size = New System.Drawing.Size(70, 23)
        Me.Button7.Text = "Text mode"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(252, 17)
        Me.Button3.Size = New System.Drawing.Size(70, 23)
        Me.Button3.Text = "File mode"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(400, 17)
        Me.Button8.Size = New System.Drawing.Size(30, 23)
        Me.Button8.Text = "Size"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(6, 50)
        Me.TextBox7.Size = New System.Drawing.Size(300, 20)
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(312, 48)
        Me.Button9.Size = New System.Drawing.Size(30, 23)
        Me.Button9.Image = Global.g.UiResources.PasteHS
        Me.ToolTip1.SetToolTip(Me.Button9, Global.g.UiResources.PasteClipboard)
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(348, 48)
        Me.Button14.Size = New System.Drawing.Size(60, 23)
        Me.Button14.Text = "Verify"
        '
        'Circle1
        '
        Me.Circle1.Location = New System.Drawing.Point(414, 52)
        Me.Circle1.Size = New System.Drawing.Size(16, 16)
        Me.Circle1.Visible = False
        Me.BackgroundWorkerMD5.WorkerReportsProgress = True
        Me.BackgroundWorkerSHA1.WorkerReportsProgress = True
        Me.BackgroundWorkerSHA256.WorkerReportsProgress = True
        Me.BackgroundWorkerSHA384.WorkerReportsProgress = True
        Me.BackgroundWorkerSHA512.WorkerReportsProgress = True
        Me.BackgroundWorkerCRC32.WorkerReportsProgress = True
        Me.BackgroundWorkerVerify.WorkerReportsProgress = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 444)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonUpdate)
        Me.Controls.Add(Me.PictureBoxUpdate)
        Me.Controls.Add(Me.ButtonAbout)
        Me.Controls.Add(Me.PictureBoxAbout)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Text = "AppHashing"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents BackgroundWorkerMD5 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorkerSHA1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorkerSHA256 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorkerSHA384 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorkerSHA512 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar5 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BackgroundWorkerVerify As System.ComponentModel.BackgroundWorker
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorkerUpdate As System.ComponentModel.BackgroundWorker
    Friend WithEvents Circle1 As Circle.Circle
    Friend WithEvents ButtonAbout As System.Windows.Forms.Button
    Friend WithEvents PictureBoxAbout As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonUpdate As System.Windows.Forms.Button
    Friend WithEvents PictureBoxUpdate As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As Button
    Friend WithEvents ProgressBar6 As Windows.Forms.ProgressBar
    Friend WithEvents Button15 As Windows.Forms.Button
    Friend WithEvents TextBox8 As Windows.Forms.TextBox
    Friend WithEvents CheckBox6 As Windows.Forms.CheckBox
    Friend WithEvents BackgroundWorkerCRC32 As BackgroundWorker
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents Button16 As Windows.Forms.Button
    Friend WithEvents Button17 As Windows.Forms.Button
End Class
