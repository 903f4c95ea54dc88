<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Converter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Converter))
        Me.Add_ingredient = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Converted = New System.Windows.Forms.ListBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.New_Yld = New System.Windows.Forms.Label()
        Me.ExportRecipe = New System.Windows.Forms.Button()
        Me.Orig_YLD = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Item = New System.Windows.Forms.ListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Measurement = New System.Windows.Forms.ListBox()
        Me.Amount = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dishtitle_text = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Add_ingredient
        '
        Me.Add_ingredient.BackColor = System.Drawing.Color.Gainsboro
        Me.Add_ingredient.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add_ingredient.ForeColor = System.Drawing.Color.Black
        Me.Add_ingredient.Location = New System.Drawing.Point(559, 110)
        Me.Add_ingredient.Name = "Add_ingredient"
        Me.Add_ingredient.Size = New System.Drawing.Size(161, 52)
        Me.Add_ingredient.TabIndex = 0
        Me.Add_ingredient.Text = "Add Ingredient Information"
        Me.Add_ingredient.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Converted)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox2.Location = New System.Drawing.Point(703, 226)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(220, 182)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Converted List (Same unit as left)"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(127, 25)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 49)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Clear Boxes"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Converted
        '
        Me.Converted.BackColor = System.Drawing.Color.Black
        Me.Converted.ForeColor = System.Drawing.Color.Lime
        Me.Converted.FormatString = "N2"
        Me.Converted.FormattingEnabled = True
        Me.Converted.ItemHeight = 16
        Me.Converted.Location = New System.Drawing.Point(17, 25)
        Me.Converted.Name = "Converted"
        Me.Converted.Size = New System.Drawing.Size(104, 148)
        Me.Converted.TabIndex = 3
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.LargeChange = 75
        Me.TrackBar1.Location = New System.Drawing.Point(8, 193)
        Me.TrackBar1.Maximum = 10000
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(915, 27)
        Me.TrackBar1.SmallChange = 10
        Me.TrackBar1.TabIndex = 4
        Me.TrackBar1.Value = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(725, 175)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "New Yield:"
        '
        'New_Yld
        '
        Me.New_Yld.AutoSize = True
        Me.New_Yld.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.New_Yld.ForeColor = System.Drawing.Color.Yellow
        Me.New_Yld.Location = New System.Drawing.Point(842, 175)
        Me.New_Yld.Name = "New_Yld"
        Me.New_Yld.Size = New System.Drawing.Size(21, 24)
        Me.New_Yld.TabIndex = 6
        Me.New_Yld.Text = "1"
        '
        'ExportRecipe
        '
        Me.ExportRecipe.BackColor = System.Drawing.Color.Gainsboro
        Me.ExportRecipe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportRecipe.ForeColor = System.Drawing.Color.Black
        Me.ExportRecipe.Location = New System.Drawing.Point(559, 259)
        Me.ExportRecipe.Name = "ExportRecipe"
        Me.ExportRecipe.Size = New System.Drawing.Size(138, 68)
        Me.ExportRecipe.TabIndex = 7
        Me.ExportRecipe.Text = "Export New Amounts For  Recipe"
        Me.ExportRecipe.UseVisualStyleBackColor = False
        '
        'Orig_YLD
        '
        Me.Orig_YLD.BackColor = System.Drawing.Color.Black
        Me.Orig_YLD.ForeColor = System.Drawing.Color.Lime
        Me.Orig_YLD.Location = New System.Drawing.Point(269, 71)
        Me.Orig_YLD.Name = "Orig_YLD"
        Me.Orig_YLD.Size = New System.Drawing.Size(82, 20)
        Me.Orig_YLD.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(735, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(191, 70)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Use the arrows to fine tune, or double click the number by new yield to set. 1 Min" & _
            "imum; 10K maximum"
        '
        'Item
        '
        Me.Item.BackColor = System.Drawing.Color.Black
        Me.Item.ForeColor = System.Drawing.Color.Lime
        Me.Item.FormattingEnabled = True
        Me.Item.ItemHeight = 16
        Me.Item.Location = New System.Drawing.Point(14, 25)
        Me.Item.Name = "Item"
        Me.Item.Size = New System.Drawing.Size(271, 148)
        Me.Item.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Measurement)
        Me.GroupBox1.Controls.Add(Me.Amount)
        Me.GroupBox1.Controls.Add(Me.Item)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox1.Location = New System.Drawing.Point(13, 226)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(540, 182)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ingredient List"
        '
        'Measurement
        '
        Me.Measurement.BackColor = System.Drawing.Color.Black
        Me.Measurement.ForeColor = System.Drawing.Color.Lime
        Me.Measurement.FormattingEnabled = True
        Me.Measurement.ItemHeight = 16
        Me.Measurement.Location = New System.Drawing.Point(392, 25)
        Me.Measurement.Name = "Measurement"
        Me.Measurement.Size = New System.Drawing.Size(130, 148)
        Me.Measurement.TabIndex = 2
        '
        'Amount
        '
        Me.Amount.BackColor = System.Drawing.Color.Black
        Me.Amount.ForeColor = System.Drawing.Color.Lime
        Me.Amount.FormattingEnabled = True
        Me.Amount.ItemHeight = 16
        Me.Amount.Location = New System.Drawing.Point(291, 25)
        Me.Amount.Name = "Amount"
        Me.Amount.Size = New System.Drawing.Size(95, 148)
        Me.Amount.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(9, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(254, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Step 1) Enter Recipes Original Yield Here"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(10, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(543, 55)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(9, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(570, 16)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Step 3) Use the slider bar to set your new yield and the Converted List will auto" & _
            "matically change."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(608, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 16)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Step 4)"
        '
        'dishtitle_text
        '
        Me.dishtitle_text.AutoSize = True
        Me.dishtitle_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dishtitle_text.ForeColor = System.Drawing.Color.Yellow
        Me.dishtitle_text.Location = New System.Drawing.Point(869, 181)
        Me.dishtitle_text.Name = "dishtitle_text"
        Me.dishtitle_text.Size = New System.Drawing.Size(62, 15)
        Me.dishtitle_text.TabIndex = 15
        Me.dishtitle_text.Text = "undefined"
        Me.dishtitle_text.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(357, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 15)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "servings"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe Script", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(160, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(619, 53)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Full Recipe Conversion Calculator"
        '
        'Converter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.ClientSize = New System.Drawing.Size(938, 416)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dishtitle_text)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Orig_YLD)
        Me.Controls.Add(Me.ExportRecipe)
        Me.Controls.Add(Me.New_Yld)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Add_ingredient)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Converter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Converter"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Add_ingredient As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents New_Yld As System.Windows.Forms.Label
    Friend WithEvents ExportRecipe As System.Windows.Forms.Button
    Friend WithEvents Orig_YLD As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Item As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Measurement As System.Windows.Forms.ListBox
    Friend WithEvents Amount As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Converted As System.Windows.Forms.ListBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents dishtitle_text As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
