<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CE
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
        Me.Company_Name = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.License_Key = New System.Windows.Forms.TextBox
        Me.Save = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe Script", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(55, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(367, 53)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Configuration Editor"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(16, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Company Name:"
        '
        'Company_Name
        '
        Me.Company_Name.BackColor = System.Drawing.Color.Black
        Me.Company_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Company_Name.ForeColor = System.Drawing.Color.Lime
        Me.Company_Name.Location = New System.Drawing.Point(126, 70)
        Me.Company_Name.Name = "Company_Name"
        Me.Company_Name.Size = New System.Drawing.Size(225, 22)
        Me.Company_Name.TabIndex = 2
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
        'License_Key
        '
        Me.License_Key.BackColor = System.Drawing.Color.Black
        Me.License_Key.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.License_Key.ForeColor = System.Drawing.Color.Lime
        Me.License_Key.Location = New System.Drawing.Point(126, 96)
        Me.License_Key.Name = "License_Key"
        Me.License_Key.Size = New System.Drawing.Size(225, 22)
        Me.License_Key.TabIndex = 4
        '
        'Save
        '
        Me.Save.BackColor = System.Drawing.Color.Gainsboro
        Me.Save.Location = New System.Drawing.Point(362, 66)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(103, 26)
        Me.Save.TabIndex = 5
        Me.Save.Text = "Save"
        Me.Save.UseVisualStyleBackColor = False
        '
        'CE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.ClientSize = New System.Drawing.Size(477, 135)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.License_Key)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Company_Name)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Name = "CE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chef's Dream Configuration Editor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Company_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents License_Key As System.Windows.Forms.TextBox
    Friend WithEvents Save As System.Windows.Forms.Button
End Class
