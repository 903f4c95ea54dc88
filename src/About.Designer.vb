<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.VER = New System.Windows.Forms.Label()
        Me.TIT = New System.Windows.Forms.Label()
        Me.COMP = New System.Windows.Forms.Label()
        Me.NOTES = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lic_code = New System.Windows.Forms.Label()
        Me.act_code = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VER
        '
        Me.VER.AutoSize = True
        Me.VER.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VER.Location = New System.Drawing.Point(434, 33)
        Me.VER.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.VER.Name = "VER"
        Me.VER.Size = New System.Drawing.Size(99, 24)
        Me.VER.TabIndex = 0
        Me.VER.Text = "VERSION:"
        '
        'TIT
        '
        Me.TIT.AutoSize = True
        Me.TIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIT.Location = New System.Drawing.Point(434, 9)
        Me.TIT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TIT.Name = "TIT"
        Me.TIT.Size = New System.Drawing.Size(66, 24)
        Me.TIT.TabIndex = 2
        Me.TIT.Text = "TITLE:"
        '
        'COMP
        '
        Me.COMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COMP.Location = New System.Drawing.Point(13, 227)
        Me.COMP.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.COMP.Name = "COMP"
        Me.COMP.Size = New System.Drawing.Size(554, 34)
        Me.COMP.TabIndex = 3
        Me.COMP.Text = "COMPANY:"
        '
        'NOTES
        '
        Me.NOTES.BackColor = System.Drawing.Color.White
        Me.NOTES.ForeColor = System.Drawing.Color.Black
        Me.NOTES.Location = New System.Drawing.Point(13, 306)
        Me.NOTES.Margin = New System.Windows.Forms.Padding(4)
        Me.NOTES.Multiline = True
        Me.NOTES.Name = "NOTES"
        Me.NOTES.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NOTES.Size = New System.Drawing.Size(767, 117)
        Me.NOTES.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(434, 73)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(346, 123)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lic_code
        '
        Me.lic_code.AutoSize = True
        Me.lic_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lic_code.Location = New System.Drawing.Point(13, 252)
        Me.lic_code.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lic_code.Name = "lic_code"
        Me.lic_code.Size = New System.Drawing.Size(86, 20)
        Me.lic_code.TabIndex = 7
        Me.lic_code.Text = "VERSION:"
        '
        'act_code
        '
        Me.act_code.AutoSize = True
        Me.act_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.act_code.Location = New System.Drawing.Point(15, 272)
        Me.act_code.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.act_code.Name = "act_code"
        Me.act_code.Size = New System.Drawing.Size(86, 20)
        Me.act_code.TabIndex = 9
        Me.act_code.Text = "VERSION:"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(12, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(415, 206)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(109, 211)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(179, 16)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Double-click to go to website"
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.ClientSize = New System.Drawing.Size(793, 431)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.act_code)
        Me.Controls.Add(Me.lic_code)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NOTES)
        Me.Controls.Add(Me.COMP)
        Me.Controls.Add(Me.TIT)
        Me.Controls.Add(Me.VER)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Yellow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "About"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VER As System.Windows.Forms.Label
    Friend WithEvents TIT As System.Windows.Forms.Label
    Friend WithEvents COMP As System.Windows.Forms.Label
    Friend WithEvents NOTES As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lic_code As System.Windows.Forms.Label
    Friend WithEvents act_code As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
