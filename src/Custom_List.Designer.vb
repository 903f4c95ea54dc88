<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Custom_List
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Custom_List))
        Me.Label7 = New System.Windows.Forms.Label
        Me.ItemList = New System.Windows.Forms.ListBox
        Me.Add_Item = New System.Windows.Forms.Button
        Me.Export2File = New System.Windows.Forms.Button
        Me.ImportfromFile = New System.Windows.Forms.Button
        Me.SendEmail = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.FileOpener = New System.Windows.Forms.OpenFileDialog
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe Script", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(82, 2)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(407, 53)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Custom Shopping List"
        '
        'ItemList
        '
        Me.ItemList.BackColor = System.Drawing.Color.Black
        Me.ItemList.ForeColor = System.Drawing.Color.Lime
        Me.ItemList.FormattingEnabled = True
        Me.ItemList.ItemHeight = 16
        Me.ItemList.Location = New System.Drawing.Point(12, 130)
        Me.ItemList.Margin = New System.Windows.Forms.Padding(4)
        Me.ItemList.Name = "ItemList"
        Me.ItemList.Size = New System.Drawing.Size(546, 388)
        Me.ItemList.TabIndex = 15
        '
        'Add_Item
        '
        Me.Add_Item.BackColor = System.Drawing.Color.Gainsboro
        Me.Add_Item.ForeColor = System.Drawing.Color.Black
        Me.Add_Item.Location = New System.Drawing.Point(13, 59)
        Me.Add_Item.Margin = New System.Windows.Forms.Padding(4)
        Me.Add_Item.Name = "Add_Item"
        Me.Add_Item.Size = New System.Drawing.Size(118, 42)
        Me.Add_Item.TabIndex = 16
        Me.Add_Item.Text = "Add Item to List"
        Me.Add_Item.UseVisualStyleBackColor = False
        '
        'Export2File
        '
        Me.Export2File.BackColor = System.Drawing.Color.Gainsboro
        Me.Export2File.ForeColor = System.Drawing.Color.Black
        Me.Export2File.Location = New System.Drawing.Point(155, 59)
        Me.Export2File.Margin = New System.Windows.Forms.Padding(4)
        Me.Export2File.Name = "Export2File"
        Me.Export2File.Size = New System.Drawing.Size(118, 42)
        Me.Export2File.TabIndex = 17
        Me.Export2File.Text = "Export to File"
        Me.Export2File.UseVisualStyleBackColor = False
        '
        'ImportfromFile
        '
        Me.ImportfromFile.BackColor = System.Drawing.Color.Gainsboro
        Me.ImportfromFile.ForeColor = System.Drawing.Color.Black
        Me.ImportfromFile.Location = New System.Drawing.Point(297, 59)
        Me.ImportfromFile.Margin = New System.Windows.Forms.Padding(4)
        Me.ImportfromFile.Name = "ImportfromFile"
        Me.ImportfromFile.Size = New System.Drawing.Size(118, 42)
        Me.ImportfromFile.TabIndex = 18
        Me.ImportfromFile.Text = "Import from File"
        Me.ImportfromFile.UseVisualStyleBackColor = False
        '
        'SendEmail
        '
        Me.SendEmail.BackColor = System.Drawing.Color.Gainsboro
        Me.SendEmail.ForeColor = System.Drawing.Color.Black
        Me.SendEmail.Location = New System.Drawing.Point(439, 59)
        Me.SendEmail.Margin = New System.Windows.Forms.Padding(4)
        Me.SendEmail.Name = "SendEmail"
        Me.SendEmail.Size = New System.Drawing.Size(118, 42)
        Me.SendEmail.TabIndex = 19
        Me.SendEmail.Text = "Send As Email"
        Me.SendEmail.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(92, 110)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(386, 16)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Double-click an item below to change it if it is entered incorrectly."
        '
        'FileOpener
        '
        Me.FileOpener.FileName = "*shopping*.slf"
        Me.FileOpener.Filter = """Shopping Files|*.SLF"""
        '
        'Custom_List
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.ClientSize = New System.Drawing.Size(570, 528)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SendEmail)
        Me.Controls.Add(Me.ImportfromFile)
        Me.Controls.Add(Me.Export2File)
        Me.Controls.Add(Me.Add_Item)
        Me.Controls.Add(Me.ItemList)
        Me.Controls.Add(Me.Label7)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Yellow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Custom_List"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Custom List Maker"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ItemList As System.Windows.Forms.ListBox
    Friend WithEvents Add_Item As System.Windows.Forms.Button
    Friend WithEvents Export2File As System.Windows.Forms.Button
    Friend WithEvents ImportfromFile As System.Windows.Forms.Button
    Friend WithEvents SendEmail As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FileOpener As System.Windows.Forms.OpenFileDialog
End Class
