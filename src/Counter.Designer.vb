<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Counter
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
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.reg_comp = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Active_code = New System.Windows.Forms.Label
        Me.ACTIVE2 = New System.Windows.Forms.Label
        Me.full_active = New System.Windows.Forms.Label
        Me.Mix_Master = New System.Windows.Forms.Button
        Me.Recipe_Viewer = New System.Windows.Forms.Button
        Me.Shopping = New System.Windows.Forms.Button
        Me.Equiv_Chart = New System.Windows.Forms.Button
        Me.About_Box = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe Script", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(55, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(258, 53)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Chef's Dream"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(16, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Registered To:"
        '
        'reg_comp
        '
        Me.reg_comp.AutoSize = True
        Me.reg_comp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg_comp.ForeColor = System.Drawing.Color.Yellow
        Me.reg_comp.Location = New System.Drawing.Point(126, 74)
        Me.reg_comp.Name = "reg_comp"
        Me.reg_comp.Size = New System.Drawing.Size(0, 16)
        Me.reg_comp.TabIndex = 2
        Me.reg_comp.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(16, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "License Key:"
        '
        'Active_code
        '
        Me.Active_code.AutoSize = True
        Me.Active_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Active_code.ForeColor = System.Drawing.Color.Yellow
        Me.Active_code.Location = New System.Drawing.Point(126, 100)
        Me.Active_code.Name = "Active_code"
        Me.Active_code.Size = New System.Drawing.Size(0, 16)
        Me.Active_code.TabIndex = 4
        Me.Active_code.Text = ""
        '
        'ACTIVE2
        '
        Me.ACTIVE2.AutoSize = True
        Me.ACTIVE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACTIVE2.ForeColor = System.Drawing.Color.Yellow
        Me.ACTIVE2.Location = New System.Drawing.Point(16, 126)
        Me.ACTIVE2.Name = "ACTIVE2"
        Me.ACTIVE2.Size = New System.Drawing.Size(62, 16)
        Me.ACTIVE2.TabIndex = 5
        Me.ACTIVE2.Text = "Sit Time:"
        '
        'full_active
        '
        Me.full_active.AutoSize = True
        Me.full_active.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.full_active.ForeColor = System.Drawing.Color.Yellow
        Me.full_active.Location = New System.Drawing.Point(126, 126)
        Me.full_active.Name = "full_active"
        Me.full_active.Size = New System.Drawing.Size(47, 16)
        Me.full_active.TabIndex = 6
        Me.full_active.Text = "FALSE"
        Me.full_active.Visible = False
        '
        'Mix_Master
        '
        Me.Mix_Master.BackColor = System.Drawing.Color.Gainsboro
        Me.Mix_Master.Location = New System.Drawing.Point(19, 160)
        Me.Mix_Master.Name = "Mix_Master"
        Me.Mix_Master.Size = New System.Drawing.Size(140, 26)
        Me.Mix_Master.TabIndex = 7
        Me.Mix_Master.Text = "Mix Master"
        Me.Mix_Master.UseVisualStyleBackColor = False
        '
        'Recipe_Viewer
        '
        Me.Recipe_Viewer.BackColor = System.Drawing.Color.Gainsboro
        Me.Recipe_Viewer.Location = New System.Drawing.Point(172, 160)
        Me.Recipe_Viewer.Name = "Recipe_Viewer"
        Me.Recipe_Viewer.Size = New System.Drawing.Size(140, 26)
        Me.Recipe_Viewer.TabIndex = 8
        Me.Recipe_Viewer.Text = "Recipe Viewer"
        Me.Recipe_Viewer.UseVisualStyleBackColor = False
        '
        'Shopping
        '
        Me.Shopping.BackColor = System.Drawing.Color.Gainsboro
        Me.Shopping.Location = New System.Drawing.Point(325, 160)
        Me.Shopping.Name = "Shopping"
        Me.Shopping.Size = New System.Drawing.Size(140, 26)
        Me.Shopping.TabIndex = 9
        Me.Shopping.Text = "Shopping List"
        Me.Shopping.UseVisualStyleBackColor = False
        '
        'Equiv_Chart
        '
        Me.Equiv_Chart.BackColor = System.Drawing.Color.Gainsboro
        Me.Equiv_Chart.Location = New System.Drawing.Point(19, 195)
        Me.Equiv_Chart.Name = "Equiv_Chart"
        Me.Equiv_Chart.Size = New System.Drawing.Size(293, 26)
        Me.Equiv_Chart.TabIndex = 10
        Me.Equiv_Chart.Text = "Email Equivalency Chart"
        Me.Equiv_Chart.UseVisualStyleBackColor = False
        '
        'About_Box
        '
        Me.About_Box.BackColor = System.Drawing.Color.Gainsboro
        Me.About_Box.Location = New System.Drawing.Point(325, 195)
        Me.About_Box.Name = "About_Box"
        Me.About_Box.Size = New System.Drawing.Size(140, 26)
        Me.About_Box.TabIndex = 11
        Me.About_Box.Text = "About"
        Me.About_Box.UseVisualStyleBackColor = False
        '
        'Counter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.ClientSize = New System.Drawing.Size(477, 236)
        Me.Controls.Add(Me.About_Box)
        Me.Controls.Add(Me.Equiv_Chart)
        Me.Controls.Add(Me.Shopping)
        Me.Controls.Add(Me.Recipe_Viewer)
        Me.Controls.Add(Me.Mix_Master)
        Me.Controls.Add(Me.full_active)
        Me.Controls.Add(Me.ACTIVE2)
        Me.Controls.Add(Me.Active_code)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.reg_comp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Name = "Counter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chef's Dream"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents reg_comp As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Active_code As System.Windows.Forms.Label
    Friend WithEvents ACTIVE2 As System.Windows.Forms.Label
    Friend WithEvents full_active As System.Windows.Forms.Label
    Friend WithEvents Mix_Master As System.Windows.Forms.Button
    Friend WithEvents Recipe_Viewer As System.Windows.Forms.Button
    Friend WithEvents Shopping As System.Windows.Forms.Button
    Friend WithEvents Equiv_Chart As System.Windows.Forms.Button
    Friend WithEvents About_Box As System.Windows.Forms.Button
End Class
