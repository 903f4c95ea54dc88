<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Email_List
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Email_List))
        Me.Label1 = New System.Windows.Forms.Label
        Me.PersonName = New System.Windows.Forms.TextBox
        Me.EmailAddy = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Add_Person = New System.Windows.Forms.Button
        Me.Contact_List = New System.Windows.Forms.ListBox
        Me.Save_List = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(16, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Person's Name:"
        '
        'PersonName
        '
        Me.PersonName.BackColor = System.Drawing.Color.Black
        Me.PersonName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PersonName.ForeColor = System.Drawing.Color.Lime
        Me.PersonName.Location = New System.Drawing.Point(126, 70)
        Me.PersonName.Name = "PersonName"
        Me.PersonName.Size = New System.Drawing.Size(225, 22)
        Me.PersonName.TabIndex = 1
        '
        'EmailAddy
        '
        Me.EmailAddy.BackColor = System.Drawing.Color.Black
        Me.EmailAddy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailAddy.ForeColor = System.Drawing.Color.Lime
        Me.EmailAddy.Location = New System.Drawing.Point(126, 96)
        Me.EmailAddy.Name = "EmailAddy"
        Me.EmailAddy.Size = New System.Drawing.Size(225, 22)
        Me.EmailAddy.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(16, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Email Address:"
        '
        'Add_Person
        '
        Me.Add_Person.BackColor = System.Drawing.Color.Gainsboro
        Me.Add_Person.Location = New System.Drawing.Point(362, 66)
        Me.Add_Person.Name = "Add_Person"
        Me.Add_Person.Size = New System.Drawing.Size(103, 26)
        Me.Add_Person.TabIndex = 4
        Me.Add_Person.Text = "Add Person"
        Me.Add_Person.UseVisualStyleBackColor = False
        '
        'Contact_List
        '
        Me.Contact_List.BackColor = System.Drawing.Color.Black
        Me.Contact_List.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contact_List.ForeColor = System.Drawing.Color.Lime
        Me.Contact_List.FormattingEnabled = True
        Me.Contact_List.ItemHeight = 16
        Me.Contact_List.Location = New System.Drawing.Point(19, 127)
        Me.Contact_List.Name = "Contact_List"
        Me.Contact_List.Size = New System.Drawing.Size(446, 132)
        Me.Contact_List.TabIndex = 5
        '
        'Save_List
        '
        Me.Save_List.BackColor = System.Drawing.Color.Gainsboro
        Me.Save_List.Location = New System.Drawing.Point(362, 95)
        Me.Save_List.Name = "Save_List"
        Me.Save_List.Size = New System.Drawing.Size(103, 26)
        Me.Save_List.TabIndex = 6
        Me.Save_List.Text = "Save List"
        Me.Save_List.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(108, 262)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(269, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Double-click an item from the list to change it"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe Script", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(55, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(367, 53)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Email List Manager"
        '
        'Email_List
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.ClientSize = New System.Drawing.Size(477, 294)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Save_List)
        Me.Controls.Add(Me.Contact_List)
        Me.Controls.Add(Me.Add_Person)
        Me.Controls.Add(Me.EmailAddy)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PersonName)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Email_List"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Email List"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PersonName As System.Windows.Forms.TextBox
    Friend WithEvents EmailAddy As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Add_Person As System.Windows.Forms.Button
    Friend WithEvents Contact_List As System.Windows.Forms.ListBox
    Friend WithEvents Save_List As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
