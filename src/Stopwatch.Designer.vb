<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stopwatch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Stopwatch))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.imgMinimize = New System.Windows.Forms.PictureBox()
        Me.imgClose = New System.Windows.Forms.PictureBox()
        Me.ReliTimer = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.imgPause = New System.Windows.Forms.PictureBox()
        Me.imgStart = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.pbxHelp = New System.Windows.Forms.PictureBox()
        Me.pbxSettings = New System.Windows.Forms.PictureBox()
        Me.pbxMenu = New System.Windows.Forms.PictureBox()
        CType(Me.imgMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgPause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(156, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 55)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "00"
        '
        'Timer1
        '
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 30)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(159, 20)
        Me.TextBox1.TabIndex = 7
        Me.TextBox1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(77, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 55)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "00:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(-3, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 55)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "00:"
        '
        'imgMinimize
        '
        Me.imgMinimize.Image = Global.ReliTimer.My.Resources.Resources.Minimize1
        Me.imgMinimize.Location = New System.Drawing.Point(160, 5)
        Me.imgMinimize.Name = "imgMinimize"
        Me.imgMinimize.Size = New System.Drawing.Size(30, 30)
        Me.imgMinimize.TabIndex = 16
        Me.imgMinimize.TabStop = False
        '
        'imgClose
        '
        Me.imgClose.BackgroundImage = Global.ReliTimer.My.Resources.Resources.Close
        Me.imgClose.Location = New System.Drawing.Point(196, 5)
        Me.imgClose.Name = "imgClose"
        Me.imgClose.Size = New System.Drawing.Size(30, 30)
        Me.imgClose.TabIndex = 17
        Me.imgClose.TabStop = False
        '
        'ReliTimer
        '
        Me.ReliTimer.AutoSize = True
        Me.ReliTimer.BackColor = System.Drawing.Color.Transparent
        Me.ReliTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReliTimer.Location = New System.Drawing.Point(34, 11)
        Me.ReliTimer.Name = "ReliTimer"
        Me.ReliTimer.Size = New System.Drawing.Size(76, 16)
        Me.ReliTimer.TabIndex = 19
        Me.ReliTimer.Text = "ReliTimer"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = Global.ReliTimer.My.Resources.Resources.HourGlass1
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(4, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(28, 26)
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = Global.ReliTimer.My.Resources.Resources.ResetStopWatch
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(144, 103)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'imgPause
        '
        Me.imgPause.BackgroundImage = Global.ReliTimer.My.Resources.Resources.PauseStopWatch
        Me.imgPause.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgPause.Location = New System.Drawing.Point(93, 103)
        Me.imgPause.Name = "imgPause"
        Me.imgPause.Size = New System.Drawing.Size(45, 45)
        Me.imgPause.TabIndex = 22
        Me.imgPause.TabStop = False
        '
        'imgStart
        '
        Me.imgStart.BackgroundImage = Global.ReliTimer.My.Resources.Resources.PlayStopWatch
        Me.imgStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgStart.Location = New System.Drawing.Point(42, 103)
        Me.imgStart.Name = "imgStart"
        Me.imgStart.Size = New System.Drawing.Size(45, 45)
        Me.imgStart.TabIndex = 21
        Me.imgStart.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = Global.ReliTimer.My.Resources.Resources.Back
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(11, 163)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox3.TabIndex = 28
        Me.PictureBox3.TabStop = False
        '
        'pbxHelp
        '
        Me.pbxHelp.BackgroundImage = Global.ReliTimer.My.Resources.Resources.Help
        Me.pbxHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxHelp.Location = New System.Drawing.Point(86, 163)
        Me.pbxHelp.Name = "pbxHelp"
        Me.pbxHelp.Size = New System.Drawing.Size(22, 22)
        Me.pbxHelp.TabIndex = 27
        Me.pbxHelp.TabStop = False
        '
        'pbxSettings
        '
        Me.pbxSettings.BackgroundImage = Global.ReliTimer.My.Resources.Resources.Settings
        Me.pbxSettings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxSettings.Location = New System.Drawing.Point(48, 163)
        Me.pbxSettings.Name = "pbxSettings"
        Me.pbxSettings.Size = New System.Drawing.Size(22, 22)
        Me.pbxSettings.TabIndex = 26
        Me.pbxSettings.TabStop = False
        '
        'pbxMenu
        '
        Me.pbxMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.pbxMenu.Location = New System.Drawing.Point(-1, 163)
        Me.pbxMenu.Name = "pbxMenu"
        Me.pbxMenu.Size = New System.Drawing.Size(290, 24)
        Me.pbxMenu.TabIndex = 25
        Me.pbxMenu.TabStop = False
        '
        'Stopwatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.ReliTimer.My.Resources.Resources.Background
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(232, 186)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.pbxHelp)
        Me.Controls.Add(Me.pbxSettings)
        Me.Controls.Add(Me.pbxMenu)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.imgPause)
        Me.Controls.Add(Me.imgStart)
        Me.Controls.Add(Me.ReliTimer)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.imgClose)
        Me.Controls.Add(Me.imgMinimize)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Stopwatch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stopwatch"
        CType(Me.imgMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgPause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents imgMinimize As System.Windows.Forms.PictureBox
    Friend WithEvents imgClose As System.Windows.Forms.PictureBox
    Friend WithEvents ReliTimer As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgPause As System.Windows.Forms.PictureBox
    Friend WithEvents imgStart As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxHelp As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSettings As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMenu As System.Windows.Forms.PictureBox
End Class
