<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dream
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dream))
        Me.Recipe_Loc = New System.Windows.Forms.Label
        Me.Rec_Bad = New System.Windows.Forms.PictureBox
        Me.rec_good = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.FileCHK = New System.Windows.Forms.Label
        Me.Show_Off = New System.Windows.Forms.Timer(Me.components)
        Me.DisplayTime = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.Status = New System.Windows.Forms.ToolStripStatusLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.Rec_Bad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rec_good, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Recipe_Loc
        '
        Me.Recipe_Loc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Recipe_Loc.Location = New System.Drawing.Point(9, 309)
        Me.Recipe_Loc.Name = "Recipe_Loc"
        Me.Recipe_Loc.Size = New System.Drawing.Size(556, 49)
        Me.Recipe_Loc.TabIndex = 7
        Me.Recipe_Loc.Text = "Label2"
        '
        'Rec_Bad
        '
        Me.Rec_Bad.Image = CType(resources.GetObject("Rec_Bad.Image"), System.Drawing.Image)
        Me.Rec_Bad.Location = New System.Drawing.Point(447, 270)
        Me.Rec_Bad.Name = "Rec_Bad"
        Me.Rec_Bad.Size = New System.Drawing.Size(54, 42)
        Me.Rec_Bad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Rec_Bad.TabIndex = 6
        Me.Rec_Bad.TabStop = False
        Me.Rec_Bad.Visible = False
        '
        'rec_good
        '
        Me.rec_good.Image = CType(resources.GetObject("rec_good.Image"), System.Drawing.Image)
        Me.rec_good.Location = New System.Drawing.Point(517, 270)
        Me.rec_good.Name = "rec_good"
        Me.rec_good.Size = New System.Drawing.Size(54, 42)
        Me.rec_good.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.rec_good.TabIndex = 5
        Me.rec_good.TabStop = False
        Me.rec_good.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 288)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(199, 18)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Recipe Storage Location:"
        '
        'FileCHK
        '
        Me.FileCHK.AutoSize = True
        Me.FileCHK.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileCHK.Location = New System.Drawing.Point(8, 264)
        Me.FileCHK.Name = "FileCHK"
        Me.FileCHK.Size = New System.Drawing.Size(66, 24)
        Me.FileCHK.TabIndex = 8
        Me.FileCHK.Text = "Label2"
        '
        'Show_Off
        '
        Me.Show_Off.Enabled = True
        Me.Show_Off.Interval = 680
        '
        'DisplayTime
        '
        Me.DisplayTime.AutoSize = True
        Me.DisplayTime.Location = New System.Drawing.Point(96, 368)
        Me.DisplayTime.Name = "DisplayTime"
        Me.DisplayTime.Size = New System.Drawing.Size(13, 13)
        Me.DisplayTime.TabIndex = 9
        Me.DisplayTime.Text = "5"
        Me.DisplayTime.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Status})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 401)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(580, 22)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Status
        '
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(64, 17)
        Me.Status.Text = "Status: Idle"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(15, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(556, 232)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 245)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(559, 19)
        Me.ProgressBar1.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(35, 358)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(508, 25)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Recommend : 1GHZ CPU; 600+ MB Ram; Requirement: Screen 1024 x 768 resolution"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(25, 376)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(530, 15)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "If you cannot see the full next form, you must change the resolution to higher on" & _
            "e in control or screen resolution"
        '
        'Dream
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.ClientSize = New System.Drawing.Size(580, 423)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.DisplayTime)
        Me.Controls.Add(Me.FileCHK)
        Me.Controls.Add(Me.Recipe_Loc)
        Me.Controls.Add(Me.Rec_Bad)
        Me.Controls.Add(Me.rec_good)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.Yellow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Dream"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chef's Dream Loading, ...."
        CType(Me.Rec_Bad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rec_good, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Recipe_Loc As System.Windows.Forms.Label
    Friend WithEvents Rec_Bad As System.Windows.Forms.PictureBox
    Friend WithEvents rec_good As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FileCHK As System.Windows.Forms.Label
    Friend WithEvents Show_Off As System.Windows.Forms.Timer
    Friend WithEvents DisplayTime As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Status As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
