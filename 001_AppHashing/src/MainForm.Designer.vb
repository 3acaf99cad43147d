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
        Me.PictureBox1 = New PictureBox()
        Me.Label1 = New Label()
        Me.ButtonUpdate = New Button()
        Me.PictureBoxUpdate = New PictureBox()
        Me.ButtonAbout = New Button()
        Me.PictureBoxAbout = New PictureBox()
        Me.Button10 = New Button()
        Me.Button11 = New Button()
        Me.Button12 = New Button()
        Me.Button13 = New Button()
        Me.Button1 = New Button()
        Me.Button15 = New Button()
        Me.Button16 = New Button()
        Me.Button17 = New Button()
        Me.GroupBox1 = New GroupBox()
        Me.TextBox1 = New TextBox()
        Me.Button2 = New Button()
        Me.GroupBox2 = New GroupBox()
        Me.Panel1 = New Panel()
        Me.CheckBox1 = New CheckBox()
        Me.TextBox2 = New TextBox()
        Me.ProgressBar1 = New ProgressBar()
        Me.CheckBox2 = New CheckBox()
        Me.TextBox3 = New TextBox()
        Me.ProgressBar2 = New ProgressBar()
        Me.CheckBox3 = New CheckBox()
        Me.TextBox4 = New TextBox()
        Me.ProgressBar3 = New ProgressBar()
        Me.CheckBox4 = New CheckBox()
        Me.TextBox5 = New TextBox()
        Me.ProgressBar4 = New ProgressBar()
        Me.CheckBox5 = New CheckBox()
        Me.TextBox6 = New TextBox()
        Me.ProgressBar5 = New ProgressBar()
        Me.CheckBox6 = New CheckBox()
        Me.TextBox8 = New TextBox()
        Me.ProgressBar6 = New ProgressBar()
        Me.Label2 = New Label()
        Me.GroupBox3 = New GroupBox()
        Me.RadioButton1 = New RadioButton()
        Me.RadioButton2 = New RadioButton()
        Me.Button7 = New Button()
        Me.Button3 = New Button()
        Me.Button8 = New Button()
        Me.TextBox7 = New TextBox()
        Me.Button9 = New Button()
        Me.Button14 = New Button()
        Me.Circle1 = New Circle.Circle()
        Me.OpenFileDialog1 = New OpenFileDialog()
        Me.OpenFileDialog2 = New OpenFileDialog()
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.BackgroundWorkerMD5 = New BackgroundWorker()
        Me.BackgroundWorkerSHA1 = New BackgroundWorker()
        Me.BackgroundWorkerSHA256 = New BackgroundWorker()
        Me.BackgroundWorkerSHA384 = New BackgroundWorker()
        Me.BackgroundWorkerSHA512 = New BackgroundWorker()
        Me.BackgroundWorkerCRC32 = New BackgroundWorker()
        Me.BackgroundWorkerVerify = New BackgroundWorker()
        Me.BackgroundWorkerUpdate = New BackgroundWorker()
        Me.SuspendLayout()
        Me.PictureBox1.Location = New Point(12, 12)
        Me.PictureBox1.Size = New Size(32, 32)
        Me.Label1.Location = New Point(50, 20)
        Me.Label1.Size = New Size(200, 16)
        Me.Label1.Text = "AppHashing"
        Me.ButtonUpdate.Location = New Point(292, 12)
        Me.ButtonUpdate.Size = New Size(75, 23)
        Me.ButtonUpdate.Text = "Update"
        Me.PictureBoxUpdate.Location = New Point(292, 12)
        Me.PictureBoxUpdate.Size = New Size(16, 16)
        Me.PictureBoxUpdate.Visible = False
        Me.ButtonAbout.Location = New Point(373, 12)
        Me.ButtonAbout.Size = New Size(75, 23)
        Me.ButtonAbout.Text = "About"
        Me.PictureBoxAbout.Location = New Point(373, 12)
        Me.PictureBoxAbout.Size = New Size(16, 16)
        Me.PictureBoxAbout.Visible = False
        Me.Button10.Location = New Point(12, 50)
        Me.Button10.Size = New Size(51, 23)
        Me.Button10.Text = "Button10"
        Me.Button11.Location = New Point(67, 50)
        Me.Button11.Size = New Size(51, 23)
        Me.Button11.Text = "Button11"
        Me.Button12.Location = New Point(122, 50)
        Me.Button12.Size = New Size(51, 23)
        Me.Button12.Text = "Button12"
        Me.Button13.Location = New Point(177, 50)
        Me.Button13.Size = New Size(51, 23)
        Me.Button13.Text = "Button13"
        Me.Button1.Location = New Point(232, 50)
        Me.Button1.Size = New Size(51, 23)
        Me.Button1.Text = "Button1"
        Me.Button15.Location = New Point(287, 50)
        Me.Button15.Size = New Size(51, 23)
        Me.Button15.Text = "Button15"
        Me.Button16.Location = New Point(342, 50)
        Me.Button16.Size = New Size(51, 23)
        Me.Button16.Text = "Button16"
        Me.Button17.Location = New Point(397, 50)
        Me.Button17.Size = New Size(51, 23)
        Me.Button17.Text = "Button17"
        Me.GroupBox1.Location = New Point(12, 80)
        Me.GroupBox1.Size = New Size(436, 50)
        Me.GroupBox1.Text = "File"
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.TextBox1.Location = New Point(6, 19)
        Me.TextBox1.Size = New Size(340, 20)
        Me.TextBox1.ReadOnly = True
        Me.Button2.Location = New Point(352, 17)
        Me.Button2.Size = New Size(75, 23)
        Me.Button2.Text = "Browse..."
        Me.GroupBox2.Location = New Point(12, 136)
        Me.GroupBox2.Size = New Size(436, 210)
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
        Me.CheckBox1.Location = New Point(3, 3)
        Me.CheckBox1.Size = New Size(75, 20)
        Me.CheckBox1.Text = "MD5"
        Me.TextBox2.Location = New Point(84, 3)
        Me.TextBox2.Size = New Size(240, 20)
        Me.TextBox2.ReadOnly = True
        Me.ProgressBar1.Location = New Point(330, 3)
        Me.ProgressBar1.Size = New Size(95, 20)
        Me.CheckBox2.Location = New Point(3, 31)
        Me.CheckBox2.Size = New Size(75, 20)
        Me.CheckBox2.Text = "SHA-1"
        Me.TextBox3.Location = New Point(84, 31)
        Me.TextBox3.Size = New Size(240, 20)
        Me.TextBox3.ReadOnly = True
        Me.ProgressBar2.Location = New Point(330, 31)
        Me.ProgressBar2.Size = New Size(95, 20)
        Me.CheckBox3.Location = New Point(3, 59)
        Me.CheckBox3.Size = New Size(75, 20)
        Me.CheckBox3.Text = "SHA-256"
        Me.TextBox4.Location = New Point(84, 59)
        Me.TextBox4.Size = New Size(240, 20)
        Me.TextBox4.ReadOnly = True
        Me.ProgressBar3.Location = New Point(330, 59)
        Me.ProgressBar3.Size = New Size(95, 20)
        Me.CheckBox4.Location = New Point(3, 87)
        Me.CheckBox4.Size = New Size(75, 20)
        Me.CheckBox4.Text = "SHA-384"
        Me.TextBox5.Location = New Point(84, 87)
        Me.TextBox5.Size = New Size(240, 20)
        Me.TextBox5.ReadOnly = True
        Me.ProgressBar4.Location = New Point(330, 87)
        Me.ProgressBar4.Size = New Size(95, 20)
        Me.CheckBox5.Location = New Point(3, 115)
        Me.CheckBox5.Size = New Size(75, 20)
        Me.CheckBox5.Text = "SHA-512"
        Me.TextBox6.Location = New Point(84, 115)
        Me.TextBox6.Size = New Size(240, 20)
        Me.TextBox6.ReadOnly = True
        Me.ProgressBar5.Location = New Point(330, 115)
        Me.ProgressBar5.Size = New Size(95, 20)
        Me.CheckBox6.Location = New Point(3, 143)
        Me.CheckBox6.Size = New Size(75, 20)
        Me.CheckBox6.Text = "CRC32"
        Me.TextBox8.Location = New Point(84, 143)
        Me.TextBox8.Size = New Size(240, 20)
        Me.TextBox8.ReadOnly = True
        Me.ProgressBar6.Location = New Point(330, 143)
        Me.ProgressBar6.Size = New Size(95, 20)
        Me.Label2.Location = New Point(84, 171)
        Me.Label2.Size = New Size(240, 16)
        Me.Label2.Text = "Look up SHA-512"
        Me.GroupBox3.Location = New Point(12, 352)
        Me.GroupBox3.Size = New Size(436, 80)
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
        Me.RadioButton1.Location = New Point(6, 19)
        Me.RadioButton1.Size = New Size(80, 20)
        Me.RadioButton1.Text = "Text"
        Me.RadioButton1.Checked = True
        Me.RadioButton2.Location = New Point(90, 19)
        Me.RadioButton2.Size = New Size(80, 20)
        Me.RadioButton2.Text = "File"
        Me.Button7.Location = New Point(176, 17)
        Me.Button7.Size = New Size(70, 23)
        Me.Button7.Text = "Text mode"
        Me.Button3.Location = New Point(252, 17)
        Me.Button3.Size = New Size(70, 23)
        Me.Button3.Text = "File mode"
        Me.Button8.Location = New Point(400, 17)
        Me.Button8.Size = New Size(30, 23)
        Me.Button8.Text = "Size"
        Me.TextBox7.Location = New Point(6, 50)
        Me.TextBox7.Size = New Size(300, 20)
        Me.Button9.Location = New Point(312, 48)
        Me.Button9.Size = New Size(30, 23)
        Me.Button9.Image = Global.App.Hashing.UiResources.PasteHS
        Me.ToolTip1.SetToolTip(Me.Button9, Global.App.Hashing.UiResources.PasteClipboard)
        Me.Button14.Location = New Point(348, 48)
        Me.Button14.Size = New Size(60, 23)
        Me.Button14.Text = "Verify"
        Me.Circle1.Location = New Point(414, 52)
        Me.Circle1.Size = New Size(16, 16)
        Me.Circle1.Visible = False
        Me.BackgroundWorkerMD5.WorkerReportsProgress = True
        Me.BackgroundWorkerSHA1.WorkerReportsProgress = True
        Me.BackgroundWorkerSHA256.WorkerReportsProgress = True
        Me.BackgroundWorkerSHA384.WorkerReportsProgress = True
        Me.BackgroundWorkerSHA512.WorkerReportsProgress = True
        Me.BackgroundWorkerCRC32.WorkerReportsProgress = True
        Me.BackgroundWorkerVerify.WorkerReportsProgress = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New Size(460, 444)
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
