<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.imgClose = New System.Windows.Forms.PictureBox()
        Me.imgMinimize = New System.Windows.Forms.PictureBox()
        Me.ReliTimer = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.imgStart = New System.Windows.Forms.PictureBox()
        Me.imgPause = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pbxHelp = New System.Windows.Forms.PictureBox()
        Me.pbxSettings = New System.Windows.Forms.PictureBox()
        Me.pbxMenu = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgPause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.DarkRed
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Red
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 54)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(244, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 10
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown1.Location = New System.Drawing.Point(17, 102)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown1.TabIndex = 4
        '
        'Timer1
        '
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(14, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Minutes to Run:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(49, 28)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(116, 20)
        Me.TextBox1.TabIndex = 10
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(209, 94)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(49, 20)
        Me.TextBox2.TabIndex = 11
        Me.TextBox2.Visible = False
        '
        'imgClose
        '
        Me.imgClose.Image = My.Resources.Resources.Close
        Me.imgClose.Location = New System.Drawing.Point(228, 5)
        Me.imgClose.Name = "imgClose"
        Me.imgClose.Size = New System.Drawing.Size(30, 30)
        Me.imgClose.TabIndex = 13
        Me.imgClose.TabStop = False
        '
        'imgMinimize
        '
        Me.imgMinimize.Image = My.Resources.Resources.Minimize1
        Me.imgMinimize.Location = New System.Drawing.Point(192, 5)
        Me.imgMinimize.Name = "imgMinimize"
        Me.imgMinimize.Size = New System.Drawing.Size(30, 30)
        Me.imgMinimize.TabIndex = 14
        Me.imgMinimize.TabStop = False
        '
        'ReliTimer
        '
        Me.ReliTimer.AutoSize = True
        Me.ReliTimer.BackColor = System.Drawing.Color.Transparent
        Me.ReliTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReliTimer.Location = New System.Drawing.Point(34, 11)
        Me.ReliTimer.Name = "ReliTimer"
        Me.ReliTimer.Size = New System.Drawing.Size(76, 16)
        Me.ReliTimer.TabIndex = 16
        Me.ReliTimer.Text = "ReliTimer"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.HourGlass1
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(4, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(28, 26)
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'imgStart
        '
        Me.imgStart.BackgroundImage = My.Resources.Resources.Play
        Me.imgStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgStart.Image = My.Resources.Resources.Play
        Me.imgStart.Location = New System.Drawing.Point(97, 83)
        Me.imgStart.Name = "imgStart"
        Me.imgStart.Size = New System.Drawing.Size(45, 45)
        Me.imgStart.TabIndex = 18
        Me.imgStart.TabStop = False
        '
        'imgPause
        '
        Me.imgPause.BackgroundImage = CType(resources.GetObject("imgPause.BackgroundImage"), System.Drawing.Image)
        Me.imgPause.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgPause.Location = New System.Drawing.Point(148, 83)
        Me.imgPause.Name = "imgPause"
        Me.imgPause.Size = New System.Drawing.Size(45, 45)
        Me.imgPause.TabIndex = 19
        Me.imgPause.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Reset
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(199, 83)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox2.TabIndex = 20
        Me.PictureBox2.TabStop = False
        '
        'pbxHelp
        '
        Me.pbxHelp.BackgroundImage = My.Resources.Resources.Help
        Me.pbxHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxHelp.Location = New System.Drawing.Point(87, 145)
        Me.pbxHelp.Name = "pbxHelp"
        Me.pbxHelp.Size = New System.Drawing.Size(22, 22)
        Me.pbxHelp.TabIndex = 23
        Me.pbxHelp.TabStop = False
        '
        'pbxSettings
        '
        Me.pbxSettings.BackgroundImage = My.Resources.Resources.Settings
        Me.pbxSettings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxSettings.Location = New System.Drawing.Point(49, 145)
        Me.pbxSettings.Name = "pbxSettings"
        Me.pbxSettings.Size = New System.Drawing.Size(22, 22)
        Me.pbxSettings.TabIndex = 22
        Me.pbxSettings.TabStop = False
        '
        'pbxMenu
        '
        Me.pbxMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.pbxMenu.Location = New System.Drawing.Point(0, 145)
        Me.pbxMenu.Name = "pbxMenu"
        Me.pbxMenu.Size = New System.Drawing.Size(290, 24)
        Me.pbxMenu.TabIndex = 21
        Me.pbxMenu.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.Back
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(12, 145)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox3.TabIndex = 24
        Me.PictureBox3.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(268, 168)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.pbxHelp)
        Me.Controls.Add(Me.pbxSettings)
        Me.Controls.Add(Me.pbxMenu)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.imgPause)
        Me.Controls.Add(Me.imgStart)
        Me.Controls.Add(Me.ReliTimer)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.imgMinimize)
        Me.Controls.Add(Me.imgClose)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Timer"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgPause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents imgClose As System.Windows.Forms.PictureBox
    Friend WithEvents imgMinimize As System.Windows.Forms.PictureBox
    Friend WithEvents ReliTimer As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgStart As System.Windows.Forms.PictureBox
    Friend WithEvents imgPause As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxHelp As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSettings As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMenu As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
