<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mixer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mixer))
        Me.Label1 = New System.Windows.Forms.Label
        Me.measure1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Units = New System.Windows.Forms.TextBox
        Me.measure2 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Calc_Units = New System.Windows.Forms.Label
        Me.Convert = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.notes = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.servings = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.RequiredServs = New System.Windows.Forms.TextBox
        Me.Figure = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Req_amnt = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.ShowMore = New System.Windows.Forms.Button
        Me.Goweb = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Activate = New System.Windows.Forms.Button
        Me.Show_Calc = New System.Windows.Forms.Button
        Me.Convert_Full = New System.Windows.Forms.Button
        Me.COMPLAIN = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(10, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(246, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select Measurement to start with:"
        '
        'measure1
        '
        Me.measure1.BackColor = System.Drawing.Color.Black
        Me.measure1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.measure1.ForeColor = System.Drawing.Color.Lime
        Me.measure1.FormattingEnabled = True
        Me.measure1.Location = New System.Drawing.Point(262, 21)
        Me.measure1.Name = "measure1"
        Me.measure1.Size = New System.Drawing.Size(177, 28)
        Me.measure1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(25, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(182, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Number of starting units:"
        '
        'Units
        '
        Me.Units.BackColor = System.Drawing.Color.Black
        Me.Units.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Units.ForeColor = System.Drawing.Color.Lime
        Me.Units.Location = New System.Drawing.Point(207, 55)
        Me.Units.Name = "Units"
        Me.Units.Size = New System.Drawing.Size(70, 26)
        Me.Units.TabIndex = 3
        '
        'measure2
        '
        Me.measure2.BackColor = System.Drawing.Color.Black
        Me.measure2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.measure2.ForeColor = System.Drawing.Color.Lime
        Me.measure2.FormattingEnabled = True
        Me.measure2.Location = New System.Drawing.Point(262, 87)
        Me.measure2.Name = "measure2"
        Me.measure2.Size = New System.Drawing.Size(177, 28)
        Me.measure2.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(10, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(241, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Select Measurement to end with:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(25, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(146, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Calculated Units:"
        '
        'Calc_Units
        '
        Me.Calc_Units.AutoSize = True
        Me.Calc_Units.BackColor = System.Drawing.Color.White
        Me.Calc_Units.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc_Units.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Calc_Units.Location = New System.Drawing.Point(174, 119)
        Me.Calc_Units.Name = "Calc_Units"
        Me.Calc_Units.Size = New System.Drawing.Size(125, 20)
        Me.Calc_Units.TabIndex = 7
        Me.Calc_Units.Text = "Number of units:"
        '
        'Convert
        '
        Me.Convert.BackColor = System.Drawing.Color.Gainsboro
        Me.Convert.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Convert.ForeColor = System.Drawing.Color.Black
        Me.Convert.Location = New System.Drawing.Point(445, 89)
        Me.Convert.Name = "Convert"
        Me.Convert.Size = New System.Drawing.Size(110, 26)
        Me.Convert.TabIndex = 8
        Me.Convert.Text = "Convert"
        Me.Convert.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(25, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 20)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Conversion Notes:"
        '
        'notes
        '
        Me.notes.AutoSize = True
        Me.notes.BackColor = System.Drawing.Color.Transparent
        Me.notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.notes.ForeColor = System.Drawing.Color.Yellow
        Me.notes.Location = New System.Drawing.Point(174, 149)
        Me.notes.Name = "notes"
        Me.notes.Size = New System.Drawing.Size(62, 20)
        Me.notes.TabIndex = 10
        Me.notes.Text = "nothing"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(150, 467)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(377, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "AN EIGHTH OF SOMETHING = 1/8 OR  0.125"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(130, 487)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(416, 20)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "A SIXTEENTH OF SOMETHING = 1/16 OR  0.0625"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(158, 178)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(152, 20)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Yields # of Servings:"
        '
        'servings
        '
        Me.servings.BackColor = System.Drawing.Color.Black
        Me.servings.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.servings.ForeColor = System.Drawing.Color.Lime
        Me.servings.Location = New System.Drawing.Point(316, 175)
        Me.servings.Name = "servings"
        Me.servings.Size = New System.Drawing.Size(68, 26)
        Me.servings.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Yellow
        Me.Label9.Location = New System.Drawing.Point(13, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(275, 20)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "How many servings do you need?"
        '
        'RequiredServs
        '
        Me.RequiredServs.BackColor = System.Drawing.Color.Black
        Me.RequiredServs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RequiredServs.ForeColor = System.Drawing.Color.Lime
        Me.RequiredServs.Location = New System.Drawing.Point(294, 27)
        Me.RequiredServs.Name = "RequiredServs"
        Me.RequiredServs.Size = New System.Drawing.Size(59, 26)
        Me.RequiredServs.TabIndex = 16
        '
        'Figure
        '
        Me.Figure.BackColor = System.Drawing.Color.Gainsboro
        Me.Figure.ForeColor = System.Drawing.Color.Black
        Me.Figure.Location = New System.Drawing.Point(360, 25)
        Me.Figure.Name = "Figure"
        Me.Figure.Size = New System.Drawing.Size(197, 36)
        Me.Figure.TabIndex = 17
        Me.Figure.Text = "Figure Required Amount"
        Me.Figure.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Yellow
        Me.Label10.Location = New System.Drawing.Point(6, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(557, 77)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Using calculated units as one group (yield top) serving, the number required for t" & _
            "he needed yields  of servings is: (remember the calculation below is for your en" & _
            "ding measurement type!!)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Req_amnt
        '
        Me.Req_amnt.AutoSize = True
        Me.Req_amnt.BackColor = System.Drawing.Color.Transparent
        Me.Req_amnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Req_amnt.ForeColor = System.Drawing.Color.Yellow
        Me.Req_amnt.Location = New System.Drawing.Point(134, 143)
        Me.Req_amnt.Name = "Req_amnt"
        Me.Req_amnt.Size = New System.Drawing.Size(119, 24)
        Me.Req_amnt.TabIndex = 19
        Me.Req_amnt.Text = "Neccessary"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(354, 143)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 24)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "units"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe Script", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Yellow
        Me.Label12.Location = New System.Drawing.Point(6, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(627, 40)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Bright Kitchen Software's Chefs Mix Master"
        '
        'ShowMore
        '
        Me.ShowMore.BackColor = System.Drawing.Color.Gainsboro
        Me.ShowMore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowMore.ForeColor = System.Drawing.Color.Black
        Me.ShowMore.Location = New System.Drawing.Point(16, 19)
        Me.ShowMore.Name = "ShowMore"
        Me.ShowMore.Size = New System.Drawing.Size(206, 34)
        Me.ShowMore.TabIndex = 22
        Me.ShowMore.Text = "Show Additional  Conversions"
        Me.ShowMore.UseVisualStyleBackColor = False
        '
        'Goweb
        '
        Me.Goweb.BackColor = System.Drawing.Color.Gainsboro
        Me.Goweb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Goweb.ForeColor = System.Drawing.Color.Black
        Me.Goweb.Location = New System.Drawing.Point(392, 59)
        Me.Goweb.Name = "Goweb"
        Me.Goweb.Size = New System.Drawing.Size(126, 34)
        Me.Goweb.TabIndex = 23
        Me.Goweb.Text = "Go to web page"
        Me.Goweb.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.RequiredServs)
        Me.GroupBox1.Controls.Add(Me.Figure)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Req_amnt)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox1.Location = New System.Drawing.Point(31, 281)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(569, 173)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Scale Tool:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Maroon
        Me.GroupBox2.Controls.Add(Me.Activate)
        Me.GroupBox2.Controls.Add(Me.Show_Calc)
        Me.GroupBox2.Controls.Add(Me.Convert_Full)
        Me.GroupBox2.Controls.Add(Me.ShowMore)
        Me.GroupBox2.Controls.Add(Me.Goweb)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox2.Location = New System.Drawing.Point(31, 510)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(569, 104)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Control Box:"
        '
        'Activate
        '
        Me.Activate.BackColor = System.Drawing.Color.Gainsboro
        Me.Activate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Activate.ForeColor = System.Drawing.Color.Black
        Me.Activate.Location = New System.Drawing.Point(227, 19)
        Me.Activate.Name = "Activate"
        Me.Activate.Size = New System.Drawing.Size(126, 72)
        Me.Activate.TabIndex = 26
        Me.Activate.Text = "Activate Software"
        Me.Activate.UseVisualStyleBackColor = False
        '
        'Show_Calc
        '
        Me.Show_Calc.BackColor = System.Drawing.Color.Gainsboro
        Me.Show_Calc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Show_Calc.ForeColor = System.Drawing.Color.Black
        Me.Show_Calc.Location = New System.Drawing.Point(59, 59)
        Me.Show_Calc.Name = "Show_Calc"
        Me.Show_Calc.Size = New System.Drawing.Size(126, 34)
        Me.Show_Calc.TabIndex = 25
        Me.Show_Calc.Text = "Open Calculator"
        Me.Show_Calc.UseVisualStyleBackColor = False
        '
        'Convert_Full
        '
        Me.Convert_Full.BackColor = System.Drawing.Color.Gainsboro
        Me.Convert_Full.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Convert_Full.ForeColor = System.Drawing.Color.Black
        Me.Convert_Full.Location = New System.Drawing.Point(359, 19)
        Me.Convert_Full.Name = "Convert_Full"
        Me.Convert_Full.Size = New System.Drawing.Size(195, 34)
        Me.Convert_Full.TabIndex = 24
        Me.Convert_Full.Text = "Convert Full Recipe at Once"
        Me.Convert_Full.UseVisualStyleBackColor = False
        '
        'COMPLAIN
        '
        Me.COMPLAIN.BackColor = System.Drawing.Color.Gainsboro
        Me.COMPLAIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COMPLAIN.ForeColor = System.Drawing.Color.Black
        Me.COMPLAIN.Location = New System.Drawing.Point(454, 21)
        Me.COMPLAIN.Name = "COMPLAIN"
        Me.COMPLAIN.Size = New System.Drawing.Size(100, 28)
        Me.COMPLAIN.TabIndex = 26
        Me.COMPLAIN.Text = "SUGGEST"
        Me.COMPLAIN.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Yellow
        Me.Label13.Location = New System.Drawing.Point(356, 52)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(205, 34)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "If you find an error, use""Suggest"" button to tell us about it."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.measure1)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.COMPLAIN)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Units)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.measure2)
        Me.GroupBox3.Controls.Add(Me.servings)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Calc_Units)
        Me.GroupBox3.Controls.Add(Me.Convert)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.notes)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox3.Location = New System.Drawing.Point(31, 52)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(569, 214)
        Me.GroupBox3.TabIndex = 28
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Conversion Tool:"
        '
        'Mixer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(634, 621)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.ForeColor = System.Drawing.Color.Yellow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Mixer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BKS - Chef's Mix Master"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents measure1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Units As System.Windows.Forms.TextBox
    Friend WithEvents measure2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Calc_Units As System.Windows.Forms.Label
    Friend WithEvents Convert As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents notes As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents servings As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RequiredServs As System.Windows.Forms.TextBox
    Friend WithEvents Figure As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Req_amnt As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ShowMore As System.Windows.Forms.Button
    Friend WithEvents Goweb As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Convert_Full As System.Windows.Forms.Button
    Friend WithEvents Show_Calc As System.Windows.Forms.Button
    Friend WithEvents Activate As System.Windows.Forms.Button
    Friend WithEvents COMPLAIN As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
End Class
