<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.btnTimer = New System.Windows.Forms.Button()
        Me.btnStopWatch = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.imgClose = New System.Windows.Forms.PictureBox()
        Me.imgMinimize = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ReliTimer = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pbxMenu = New System.Windows.Forms.PictureBox()
        Me.pbxSettings = New System.Windows.Forms.PictureBox()
        Me.pbxHelp = New System.Windows.Forms.PictureBox()
        CType(Me.imgClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnTimer
        '
        Me.btnTimer.BackColor = System.Drawing.Color.Transparent
        Me.btnTimer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnTimer.Image = CType(resources.GetObject("btnTimer.Image"), System.Drawing.Image)
        Me.btnTimer.Location = New System.Drawing.Point(155, 104)
        Me.btnTimer.Name = "btnTimer"
        Me.btnTimer.Size = New System.Drawing.Size(130, 30)
        Me.btnTimer.TabIndex = 0
        Me.btnTimer.UseVisualStyleBackColor = False
        '
        'btnStopWatch
        '
        Me.btnStopWatch.BackColor = System.Drawing.Color.Transparent
        Me.btnStopWatch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStopWatch.Image = CType(resources.GetObject("btnStopWatch.Image"), System.Drawing.Image)
        Me.btnStopWatch.Location = New System.Drawing.Point(12, 104)
        Me.btnStopWatch.Name = "btnStopWatch"
        Me.btnStopWatch.Size = New System.Drawing.Size(130, 30)
        Me.btnStopWatch.TabIndex = 1
        Me.btnStopWatch.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(168, 68)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(177, 94)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 7
        Me.TextBox2.Text = "3"
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(168, 78)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 8
        Me.TextBox3.Text = "3"
        Me.TextBox3.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(7, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 59)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "0:00"
        '
        'imgClose
        '
        Me.imgClose.BackgroundImage = CType(resources.GetObject("imgClose.BackgroundImage"), System.Drawing.Image)
        Me.imgClose.Location = New System.Drawing.Point(253, 5)
        Me.imgClose.Name = "imgClose"
        Me.imgClose.Size = New System.Drawing.Size(30, 30)
        Me.imgClose.TabIndex = 10
        Me.imgClose.TabStop = False
        '
        'imgMinimize
        '
        Me.imgMinimize.Image = My.Resources.Resources.Minimize1
        Me.imgMinimize.Location = New System.Drawing.Point(217, 5)
        Me.imgMinimize.Name = "imgMinimize"
        Me.imgMinimize.Size = New System.Drawing.Size(30, 30)
        Me.imgMinimize.TabIndex = 15
        Me.imgMinimize.TabStop = False
        '
        'ReliTimer
        '
        Me.ReliTimer.AutoSize = True
        Me.ReliTimer.BackColor = System.Drawing.Color.Transparent
        Me.ReliTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReliTimer.Location = New System.Drawing.Point(35, 11)
        Me.ReliTimer.Name = "ReliTimer"
        Me.ReliTimer.Size = New System.Drawing.Size(76, 16)
        Me.ReliTimer.TabIndex = 17
        Me.ReliTimer.Text = "ReliTimer"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.HourGlass1
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(5, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(28, 26)
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'pbxMenu
        '
        Me.pbxMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.pbxMenu.Location = New System.Drawing.Point(0, 137)
        Me.pbxMenu.Name = "pbxMenu"
        Me.pbxMenu.Size = New System.Drawing.Size(290, 24)
        Me.pbxMenu.TabIndex = 18
        Me.pbxMenu.TabStop = False
        '
        'pbxSettings
        '
        Me.pbxSettings.BackgroundImage = My.Resources.Resources.Settings
        Me.pbxSettings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxSettings.Location = New System.Drawing.Point(12, 137)
        Me.pbxSettings.Name = "pbxSettings"
        Me.pbxSettings.Size = New System.Drawing.Size(22, 22)
        Me.pbxSettings.TabIndex = 19
        Me.pbxSettings.TabStop = False
        '
        'pbxHelp
        '
        Me.pbxHelp.BackgroundImage = My.Resources.Resources.Help
        Me.pbxHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxHelp.Location = New System.Drawing.Point(50, 138)
        Me.pbxHelp.Name = "pbxHelp"
        Me.pbxHelp.Size = New System.Drawing.Size(22, 22)
        Me.pbxHelp.TabIndex = 20
        Me.pbxHelp.TabStop = False
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BackgroundImage = My.Resources.Resources.Background
        Me.ClientSize = New System.Drawing.Size(290, 161)
        Me.Controls.Add(Me.pbxHelp)
        Me.Controls.Add(Me.pbxSettings)
        Me.Controls.Add(Me.pbxMenu)
        Me.Controls.Add(Me.ReliTimer)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.imgMinimize)
        Me.Controls.Add(Me.imgClose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnStopWatch)
        Me.Controls.Add(Me.btnTimer)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ReliTimer"
        CType(Me.imgClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnTimer As System.Windows.Forms.Button
    Friend WithEvents btnStopWatch As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents imgClose As System.Windows.Forms.PictureBox
    Friend WithEvents imgMinimize As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ReliTimer As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMenu As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSettings As System.Windows.Forms.PictureBox
    Friend WithEvents pbxHelp As System.Windows.Forms.PictureBox

End Class
