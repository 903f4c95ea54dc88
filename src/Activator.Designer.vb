<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Activator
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Activator))
        Me.Label1 = New System.Windows.Forms.Label
        Me.companyname = New System.Windows.Forms.Label
        Me.activecode = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.submit = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.enter2code = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.LICENSE_PASS = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Your Company Name:"
        '
        'companyname
        '
        Me.companyname.AutoSize = True
        Me.companyname.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.companyname.Location = New System.Drawing.Point(137, 96)
        Me.companyname.Name = "companyname"
        Me.companyname.Size = New System.Drawing.Size(234, 18)
        Me.companyname.TabIndex = 1
        Me.companyname.Text = "double-click to set company name"
        '
        'activecode
        '
        Me.activecode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.activecode.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.activecode.Location = New System.Drawing.Point(9, 140)
        Me.activecode.Name = "activecode"
        Me.activecode.Size = New System.Drawing.Size(492, 47)
        Me.activecode.TabIndex = 3
        Me.activecode.Text = "double-click to set code"
        Me.activecode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Your License Key"
        '
        'submit
        '
        Me.submit.BackColor = System.Drawing.Color.Gainsboro
        Me.submit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.submit.ForeColor = System.Drawing.Color.Black
        Me.submit.Location = New System.Drawing.Point(9, 205)
        Me.submit.Name = "submit"
        Me.submit.Size = New System.Drawing.Size(155, 31)
        Me.submit.TabIndex = 4
        Me.submit.Text = "Submit License Key"
        Me.submit.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(9, 242)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(492, 25)
        Me.ProgressBar1.TabIndex = 5
        '
        'enter2code
        '
        Me.enter2code.BackColor = System.Drawing.Color.Gainsboro
        Me.enter2code.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.enter2code.ForeColor = System.Drawing.Color.Black
        Me.enter2code.Location = New System.Drawing.Point(337, 205)
        Me.enter2code.Name = "enter2code"
        Me.enter2code.Size = New System.Drawing.Size(164, 31)
        Me.enter2code.TabIndex = 7
        Me.enter2code.Text = "Enter  Activation Code"
        Me.enter2code.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(506, 58)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "One License for this application costs $40.00. If you have not paid for it, you n" & _
            "eed to buy a license key and then activate the full version of the software."
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(176, 205)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 31)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Go to website"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LICENSE_PASS
        '
        Me.LICENSE_PASS.AutoSize = True
        Me.LICENSE_PASS.Location = New System.Drawing.Point(406, 64)
        Me.LICENSE_PASS.Name = "LICENSE_PASS"
        Me.LICENSE_PASS.Size = New System.Drawing.Size(39, 13)
        Me.LICENSE_PASS.TabIndex = 10
        Me.LICENSE_PASS.Text = "Label4"
        Me.LICENSE_PASS.Visible = False
        '
        'Activator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.ClientSize = New System.Drawing.Size(513, 272)
        Me.Controls.Add(Me.LICENSE_PASS)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.enter2code)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.submit)
        Me.Controls.Add(Me.activecode)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.companyname)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Yellow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Activator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents companyname As System.Windows.Forms.Label
    Friend WithEvents activecode As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents submit As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents enter2code As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LICENSE_PASS As System.Windows.Forms.Label
End Class
