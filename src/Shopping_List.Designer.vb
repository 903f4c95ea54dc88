<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Shopping_List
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Shopping_List))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Recipe_List = New System.Windows.Forms.CheckedListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Dish_Scan = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Export_List = New System.Windows.Forms.Button
        Me.Ingred_list = New System.Windows.Forms.ListBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ClearList = New System.Windows.Forms.Button
        Me.email2Phone = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.show_Custom_list = New System.Windows.Forms.Button
        Me.Setup_Email = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(51, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Recipe List:"
        '
        'Recipe_List
        '
        Me.Recipe_List.BackColor = System.Drawing.Color.Black
        Me.Recipe_List.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Recipe_List.ForeColor = System.Drawing.Color.Lime
        Me.Recipe_List.FormattingEnabled = True
        Me.Recipe_List.Location = New System.Drawing.Point(12, 83)
        Me.Recipe_List.Name = "Recipe_List"
        Me.Recipe_List.Size = New System.Drawing.Size(239, 395)
        Me.Recipe_List.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(264, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(192, 107)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Step 1) Please select the dishes you would like to shop for by checking its box i" & _
            "n the list to the left"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(264, 184)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(192, 52)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Step 2) Scan the selected recipes and pull ingredient(s) list(s) from file(s)"
        '
        'Dish_Scan
        '
        Me.Dish_Scan.BackColor = System.Drawing.Color.Gainsboro
        Me.Dish_Scan.ForeColor = System.Drawing.Color.Black
        Me.Dish_Scan.Location = New System.Drawing.Point(295, 239)
        Me.Dish_Scan.Name = "Dish_Scan"
        Me.Dish_Scan.Size = New System.Drawing.Size(117, 33)
        Me.Dish_Scan.TabIndex = 5
        Me.Dish_Scan.Text = "Scan Dishes"
        Me.Dish_Scan.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(264, 286)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(192, 100)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Step 3) Let the list to the right fill up it may take a little bit to fill in, es" & _
            "pecially if you have lots of dishes selected"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(267, 361)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(189, 69)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Step 4) Export/Email to the shopping file/email"
        '
        'Export_List
        '
        Me.Export_List.BackColor = System.Drawing.Color.Gainsboro
        Me.Export_List.ForeColor = System.Drawing.Color.Black
        Me.Export_List.Location = New System.Drawing.Point(295, 407)
        Me.Export_List.Name = "Export_List"
        Me.Export_List.Size = New System.Drawing.Size(117, 33)
        Me.Export_List.TabIndex = 8
        Me.Export_List.Text = "Export List"
        Me.Export_List.UseVisualStyleBackColor = False
        '
        'Ingred_list
        '
        Me.Ingred_list.BackColor = System.Drawing.Color.Black
        Me.Ingred_list.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ingred_list.ForeColor = System.Drawing.Color.Lime
        Me.Ingred_list.FormattingEnabled = True
        Me.Ingred_list.ItemHeight = 16
        Me.Ingred_list.Location = New System.Drawing.Point(460, 90)
        Me.Ingred_list.Name = "Ingred_list"
        Me.Ingred_list.Size = New System.Drawing.Size(244, 388)
        Me.Ingred_list.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(460, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Extracted Ingredient List:"
        '
        'ClearList
        '
        Me.ClearList.BackColor = System.Drawing.Color.Gainsboro
        Me.ClearList.ForeColor = System.Drawing.Color.Black
        Me.ClearList.Location = New System.Drawing.Point(618, 61)
        Me.ClearList.Name = "ClearList"
        Me.ClearList.Size = New System.Drawing.Size(86, 22)
        Me.ClearList.TabIndex = 11
        Me.ClearList.Text = "Clear List"
        Me.ClearList.UseVisualStyleBackColor = False
        '
        'email2Phone
        '
        Me.email2Phone.BackColor = System.Drawing.Color.Gainsboro
        Me.email2Phone.ForeColor = System.Drawing.Color.Black
        Me.email2Phone.Location = New System.Drawing.Point(295, 446)
        Me.email2Phone.Name = "email2Phone"
        Me.email2Phone.Size = New System.Drawing.Size(117, 33)
        Me.email2Phone.TabIndex = 12
        Me.email2Phone.Text = "Email List"
        Me.email2Phone.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe Script", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(135, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(427, 53)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Shopping List Manager"
        '
        'show_Custom_list
        '
        Me.show_Custom_list.BackColor = System.Drawing.Color.Gainsboro
        Me.show_Custom_list.ForeColor = System.Drawing.Color.Black
        Me.show_Custom_list.Location = New System.Drawing.Point(295, 80)
        Me.show_Custom_list.Name = "show_Custom_list"
        Me.show_Custom_list.Size = New System.Drawing.Size(126, 22)
        Me.show_Custom_list.TabIndex = 14
        Me.show_Custom_list.Text = "Make Custom List"
        Me.show_Custom_list.UseVisualStyleBackColor = False
        '
        'Setup_Email
        '
        Me.Setup_Email.BackColor = System.Drawing.Color.Gainsboro
        Me.Setup_Email.ForeColor = System.Drawing.Color.Black
        Me.Setup_Email.Location = New System.Drawing.Point(295, 61)
        Me.Setup_Email.Name = "Setup_Email"
        Me.Setup_Email.Size = New System.Drawing.Size(126, 22)
        Me.Setup_Email.TabIndex = 15
        Me.Setup_Email.Text = "Email List Manager"
        Me.Setup_Email.UseVisualStyleBackColor = False
        '
        'Shopping_List
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.ClientSize = New System.Drawing.Size(716, 493)
        Me.Controls.Add(Me.Setup_Email)
        Me.Controls.Add(Me.show_Custom_list)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.email2Phone)
        Me.Controls.Add(Me.ClearList)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Ingred_list)
        Me.Controls.Add(Me.Export_List)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Dish_Scan)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Recipe_List)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Yellow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Shopping_List"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IXRORIO - Chef's Dream Shopping List Creator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Recipe_List As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Dish_Scan As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Export_List As System.Windows.Forms.Button
    Friend WithEvents Ingred_list As System.Windows.Forms.ListBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ClearList As System.Windows.Forms.Button
    Friend WithEvents email2Phone As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents show_Custom_list As System.Windows.Forms.Button
    Friend WithEvents Setup_Email As System.Windows.Forms.Button
End Class
