<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Emailer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Emailer))
        Me.Label1 = New System.Windows.Forms.Label
        Me.ref_form = New System.Windows.Forms.Label
        Me.Contacts_List = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.SendNFO = New System.Windows.Forms.Label
        Me.SendEmail = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.NFOValidity = New System.Windows.Forms.Label
        Me.Email_Body = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(12, 107)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Referring Form:"
        '
        'ref_form
        '
        Me.ref_form.AutoSize = True
        Me.ref_form.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ref_form.ForeColor = System.Drawing.Color.Yellow
        Me.ref_form.Location = New System.Drawing.Point(121, 107)
        Me.ref_form.Name = "ref_form"
        Me.ref_form.Size = New System.Drawing.Size(60, 16)
        Me.ref_form.TabIndex = 1
        Me.ref_form.Text = "unknown"
        '
        'Contacts_List
        '
        Me.Contacts_List.BackColor = System.Drawing.Color.Black
        Me.Contacts_List.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contacts_List.ForeColor = System.Drawing.Color.Lime
        Me.Contacts_List.FormattingEnabled = True
        Me.Contacts_List.Location = New System.Drawing.Point(124, 126)
        Me.Contacts_List.Name = "Contacts_List"
        Me.Contacts_List.Size = New System.Drawing.Size(353, 24)
        Me.Contacts_List.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(12, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Email Contacts;"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(12, 153)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Information to be sent:"
        '
        'SendNFO
        '
        Me.SendNFO.AutoSize = True
        Me.SendNFO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendNFO.ForeColor = System.Drawing.Color.Yellow
        Me.SendNFO.Location = New System.Drawing.Point(160, 153)
        Me.SendNFO.Name = "SendNFO"
        Me.SendNFO.Size = New System.Drawing.Size(60, 16)
        Me.SendNFO.TabIndex = 5
        Me.SendNFO.Text = "unknown"
        '
        'SendEmail
        '
        Me.SendEmail.BackColor = System.Drawing.Color.Gainsboro
        Me.SendEmail.Enabled = False
        Me.SendEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendEmail.Location = New System.Drawing.Point(212, 197)
        Me.SendEmail.Name = "SendEmail"
        Me.SendEmail.Size = New System.Drawing.Size(93, 28)
        Me.SendEmail.TabIndex = 6
        Me.SendEmail.Text = "Send Email"
        Me.SendEmail.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(12, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(465, 43)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Ideally, this email should be one you can check with a smartphone. That way you c" & _
            "an email it to that address and read your email when your in the store."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(12, 178)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(191, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Status of information to be sent:"
        '
        'NFOValidity
        '
        Me.NFOValidity.AutoSize = True
        Me.NFOValidity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NFOValidity.ForeColor = System.Drawing.Color.Yellow
        Me.NFOValidity.Location = New System.Drawing.Point(209, 178)
        Me.NFOValidity.Name = "NFOValidity"
        Me.NFOValidity.Size = New System.Drawing.Size(60, 16)
        Me.NFOValidity.TabIndex = 9
        Me.NFOValidity.Text = "unknown"
        '
        'Email_Body
        '
        Me.Email_Body.BackColor = System.Drawing.Color.Black
        Me.Email_Body.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Email_Body.ForeColor = System.Drawing.Color.Lime
        Me.Email_Body.Location = New System.Drawing.Point(15, 231)
        Me.Email_Body.Multiline = True
        Me.Email_Body.Name = "Email_Body"
        Me.Email_Body.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Email_Body.Size = New System.Drawing.Size(457, 295)
        Me.Email_Body.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(12, 209)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Email Contents:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe Script", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(121, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(243, 53)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "IXRORIO Emailer"
        '
        'Emailer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.ClientSize = New System.Drawing.Size(484, 538)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Email_Body)
        Me.Controls.Add(Me.NFOValidity)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.SendEmail)
        Me.Controls.Add(Me.SendNFO)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Contacts_List)
        Me.Controls.Add(Me.ref_form)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Emailer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Emailer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ref_form As System.Windows.Forms.Label
    Friend WithEvents Contacts_List As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SendNFO As System.Windows.Forms.Label
    Friend WithEvents SendEmail As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NFOValidity As System.Windows.Forms.Label
    Friend WithEvents Email_Body As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
