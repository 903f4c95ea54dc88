<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Recipe_View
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Recipe_View))
        Me.Recipe_Set = New System.Windows.Forms.TabControl
        Me.App_Tab = New System.Windows.Forms.TabPage
        Me.App_cnt = New System.Windows.Forms.Label
        Me.App_List = New System.Windows.Forms.ListBox
        Me.Dess_Tab = New System.Windows.Forms.TabPage
        Me.dessert_cnt = New System.Windows.Forms.Label
        Me.Dess_List = New System.Windows.Forms.ListBox
        Me.Drink_Tab = New System.Windows.Forms.TabPage
        Me.drink_cnt = New System.Windows.Forms.Label
        Me.Drink_List = New System.Windows.Forms.ListBox
        Me.Ent_Tab = New System.Windows.Forms.TabPage
        Me.ent_cnt = New System.Windows.Forms.Label
        Me.Ent_List = New System.Windows.Forms.ListBox
        Me.break_tab = New System.Windows.Forms.TabPage
        Me.break_cnt = New System.Windows.Forms.Label
        Me.break_list = New System.Windows.Forms.ListBox
        Me.Sand_Tab = New System.Windows.Forms.TabPage
        Me.Sand_cnt = New System.Windows.Forms.Label
        Me.Sand_List = New System.Windows.Forms.ListBox
        Me.Sauce_Tab = New System.Windows.Forms.TabPage
        Me.Sauce_cnt = New System.Windows.Forms.Label
        Me.Sauce_List = New System.Windows.Forms.ListBox
        Me.Side_Tab = New System.Windows.Forms.TabPage
        Me.side_cnt = New System.Windows.Forms.Label
        Me.Side_List = New System.Windows.Forms.ListBox
        Me.Other_Tab = New System.Windows.Forms.TabPage
        Me.o__cnt = New System.Windows.Forms.Label
        Me.other_list = New System.Windows.Forms.ListBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.crock_cnt = New System.Windows.Forms.Label
        Me.CrockList = New System.Windows.Forms.ListBox
        Me.Recipe = New System.Windows.Forms.TextBox
        Me.Active_Tab = New System.Windows.Forms.Timer(Me.components)
        Me.Search_For = New System.Windows.Forms.TextBox
        Me.Print = New System.Windows.Forms.Button
        Me.Entry_Name = New System.Windows.Forms.Label
        Me.Customform = New System.Windows.Forms.Button
        Me.control_box = New System.Windows.Forms.GroupBox
        Me.File_Analysis = New System.Windows.Forms.Button
        Me.Email_Recipe = New System.Windows.Forms.Button
        Me.show_recipe = New System.Windows.Forms.Button
        Me.Edit_recipe = New System.Windows.Forms.Button
        Me.Import_Recipe = New System.Windows.Forms.Button
        Me.Gen_Book = New System.Windows.Forms.Button
        Me.Shop_Make = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ov_al_cnt = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PicNFO = New System.Windows.Forms.Button
        Me.SpecCode = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.FoodCoster = New System.Windows.Forms.CheckBox
        Me.Recipe_Set.SuspendLayout()
        Me.App_Tab.SuspendLayout()
        Me.Dess_Tab.SuspendLayout()
        Me.Drink_Tab.SuspendLayout()
        Me.Ent_Tab.SuspendLayout()
        Me.break_tab.SuspendLayout()
        Me.Sand_Tab.SuspendLayout()
        Me.Sauce_Tab.SuspendLayout()
        Me.Side_Tab.SuspendLayout()
        Me.Other_Tab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.control_box.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Recipe_Set
        '
        Me.Recipe_Set.Controls.Add(Me.App_Tab)
        Me.Recipe_Set.Controls.Add(Me.Dess_Tab)
        Me.Recipe_Set.Controls.Add(Me.Drink_Tab)
        Me.Recipe_Set.Controls.Add(Me.Ent_Tab)
        Me.Recipe_Set.Controls.Add(Me.break_tab)
        Me.Recipe_Set.Controls.Add(Me.Sand_Tab)
        Me.Recipe_Set.Controls.Add(Me.Sauce_Tab)
        Me.Recipe_Set.Controls.Add(Me.Side_Tab)
        Me.Recipe_Set.Controls.Add(Me.Other_Tab)
        Me.Recipe_Set.Controls.Add(Me.TabPage1)
        Me.Recipe_Set.Location = New System.Drawing.Point(40, 8)
        Me.Recipe_Set.Name = "Recipe_Set"
        Me.Recipe_Set.SelectedIndex = 0
        Me.Recipe_Set.Size = New System.Drawing.Size(603, 256)
        Me.Recipe_Set.TabIndex = 0
        '
        'App_Tab
        '
        Me.App_Tab.Controls.Add(Me.App_cnt)
        Me.App_Tab.Controls.Add(Me.App_List)
        Me.App_Tab.Location = New System.Drawing.Point(4, 22)
        Me.App_Tab.Name = "App_Tab"
        Me.App_Tab.Padding = New System.Windows.Forms.Padding(3)
        Me.App_Tab.Size = New System.Drawing.Size(595, 230)
        Me.App_Tab.TabIndex = 0
        Me.App_Tab.Text = "Appetizer"
        Me.App_Tab.UseVisualStyleBackColor = True
        '
        'App_cnt
        '
        Me.App_cnt.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_cnt.Location = New System.Drawing.Point(6, 12)
        Me.App_cnt.Name = "App_cnt"
        Me.App_cnt.Size = New System.Drawing.Size(133, 19)
        Me.App_cnt.TabIndex = 13
        Me.App_cnt.Text = "Recipe Count:"
        '
        'App_List
        '
        Me.App_List.BackColor = System.Drawing.Color.Black
        Me.App_List.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_List.ForeColor = System.Drawing.Color.Lime
        Me.App_List.FormattingEnabled = True
        Me.App_List.ItemHeight = 20
        Me.App_List.Location = New System.Drawing.Point(6, 34)
        Me.App_List.Name = "App_List"
        Me.App_List.Size = New System.Drawing.Size(583, 184)
        Me.App_List.Sorted = True
        Me.App_List.TabIndex = 0
        '
        'Dess_Tab
        '
        Me.Dess_Tab.Controls.Add(Me.dessert_cnt)
        Me.Dess_Tab.Controls.Add(Me.Dess_List)
        Me.Dess_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Dess_Tab.Name = "Dess_Tab"
        Me.Dess_Tab.Padding = New System.Windows.Forms.Padding(3)
        Me.Dess_Tab.Size = New System.Drawing.Size(595, 230)
        Me.Dess_Tab.TabIndex = 1
        Me.Dess_Tab.Text = "Dessert"
        Me.Dess_Tab.UseVisualStyleBackColor = True
        '
        'dessert_cnt
        '
        Me.dessert_cnt.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dessert_cnt.Location = New System.Drawing.Point(6, 3)
        Me.dessert_cnt.Name = "dessert_cnt"
        Me.dessert_cnt.Size = New System.Drawing.Size(133, 19)
        Me.dessert_cnt.TabIndex = 13
        Me.dessert_cnt.Text = "Recipe Count:"
        '
        'Dess_List
        '
        Me.Dess_List.BackColor = System.Drawing.Color.Black
        Me.Dess_List.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dess_List.ForeColor = System.Drawing.Color.Lime
        Me.Dess_List.FormattingEnabled = True
        Me.Dess_List.ItemHeight = 18
        Me.Dess_List.Location = New System.Drawing.Point(6, 22)
        Me.Dess_List.Name = "Dess_List"
        Me.Dess_List.Size = New System.Drawing.Size(583, 202)
        Me.Dess_List.Sorted = True
        Me.Dess_List.TabIndex = 1
        '
        'Drink_Tab
        '
        Me.Drink_Tab.Controls.Add(Me.drink_cnt)
        Me.Drink_Tab.Controls.Add(Me.Drink_List)
        Me.Drink_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Drink_Tab.Name = "Drink_Tab"
        Me.Drink_Tab.Size = New System.Drawing.Size(595, 230)
        Me.Drink_Tab.TabIndex = 2
        Me.Drink_Tab.Text = "Drink"
        Me.Drink_Tab.UseVisualStyleBackColor = True
        '
        'drink_cnt
        '
        Me.drink_cnt.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drink_cnt.Location = New System.Drawing.Point(3, 3)
        Me.drink_cnt.Name = "drink_cnt"
        Me.drink_cnt.Size = New System.Drawing.Size(133, 19)
        Me.drink_cnt.TabIndex = 13
        Me.drink_cnt.Text = "Recipe Count:"
        '
        'Drink_List
        '
        Me.Drink_List.BackColor = System.Drawing.Color.Black
        Me.Drink_List.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Drink_List.ForeColor = System.Drawing.Color.Lime
        Me.Drink_List.FormattingEnabled = True
        Me.Drink_List.ItemHeight = 18
        Me.Drink_List.Location = New System.Drawing.Point(3, 25)
        Me.Drink_List.Name = "Drink_List"
        Me.Drink_List.Size = New System.Drawing.Size(588, 202)
        Me.Drink_List.Sorted = True
        Me.Drink_List.TabIndex = 1
        '
        'Ent_Tab
        '
        Me.Ent_Tab.Controls.Add(Me.ent_cnt)
        Me.Ent_Tab.Controls.Add(Me.Ent_List)
        Me.Ent_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Ent_Tab.Name = "Ent_Tab"
        Me.Ent_Tab.Size = New System.Drawing.Size(595, 230)
        Me.Ent_Tab.TabIndex = 3
        Me.Ent_Tab.Text = "Entree"
        Me.Ent_Tab.UseVisualStyleBackColor = True
        '
        'ent_cnt
        '
        Me.ent_cnt.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ent_cnt.Location = New System.Drawing.Point(3, 0)
        Me.ent_cnt.Name = "ent_cnt"
        Me.ent_cnt.Size = New System.Drawing.Size(133, 19)
        Me.ent_cnt.TabIndex = 13
        Me.ent_cnt.Text = "Recipe Count:"
        '
        'Ent_List
        '
        Me.Ent_List.BackColor = System.Drawing.Color.Black
        Me.Ent_List.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ent_List.ForeColor = System.Drawing.Color.Lime
        Me.Ent_List.FormattingEnabled = True
        Me.Ent_List.ItemHeight = 18
        Me.Ent_List.Location = New System.Drawing.Point(3, 21)
        Me.Ent_List.Name = "Ent_List"
        Me.Ent_List.Size = New System.Drawing.Size(585, 202)
        Me.Ent_List.Sorted = True
        Me.Ent_List.TabIndex = 1
        '
        'break_tab
        '
        Me.break_tab.Controls.Add(Me.break_cnt)
        Me.break_tab.Controls.Add(Me.break_list)
        Me.break_tab.Location = New System.Drawing.Point(4, 22)
        Me.break_tab.Name = "break_tab"
        Me.break_tab.Padding = New System.Windows.Forms.Padding(3)
        Me.break_tab.Size = New System.Drawing.Size(595, 230)
        Me.break_tab.TabIndex = 7
        Me.break_tab.Text = "Breakfast"
        Me.break_tab.UseVisualStyleBackColor = True
        '
        'break_cnt
        '
        Me.break_cnt.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.break_cnt.Location = New System.Drawing.Point(6, 3)
        Me.break_cnt.Name = "break_cnt"
        Me.break_cnt.Size = New System.Drawing.Size(133, 19)
        Me.break_cnt.TabIndex = 13
        Me.break_cnt.Text = "Recipe Count:"
        '
        'break_list
        '
        Me.break_list.BackColor = System.Drawing.Color.Black
        Me.break_list.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.break_list.ForeColor = System.Drawing.Color.Lime
        Me.break_list.FormattingEnabled = True
        Me.break_list.ItemHeight = 18
        Me.break_list.Location = New System.Drawing.Point(6, 22)
        Me.break_list.Name = "break_list"
        Me.break_list.Size = New System.Drawing.Size(578, 202)
        Me.break_list.Sorted = True
        Me.break_list.TabIndex = 1
        '
        'Sand_Tab
        '
        Me.Sand_Tab.Controls.Add(Me.Sand_cnt)
        Me.Sand_Tab.Controls.Add(Me.Sand_List)
        Me.Sand_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Sand_Tab.Name = "Sand_Tab"
        Me.Sand_Tab.Size = New System.Drawing.Size(595, 230)
        Me.Sand_Tab.TabIndex = 4
        Me.Sand_Tab.Text = "Sandwich"
        Me.Sand_Tab.UseVisualStyleBackColor = True
        '
        'Sand_cnt
        '
        Me.Sand_cnt.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sand_cnt.Location = New System.Drawing.Point(3, 3)
        Me.Sand_cnt.Name = "Sand_cnt"
        Me.Sand_cnt.Size = New System.Drawing.Size(133, 19)
        Me.Sand_cnt.TabIndex = 13
        Me.Sand_cnt.Text = "Recipe Count:"
        '
        'Sand_List
        '
        Me.Sand_List.BackColor = System.Drawing.Color.Black
        Me.Sand_List.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sand_List.ForeColor = System.Drawing.Color.Lime
        Me.Sand_List.FormattingEnabled = True
        Me.Sand_List.ItemHeight = 18
        Me.Sand_List.Location = New System.Drawing.Point(3, 25)
        Me.Sand_List.Name = "Sand_List"
        Me.Sand_List.Size = New System.Drawing.Size(588, 202)
        Me.Sand_List.Sorted = True
        Me.Sand_List.TabIndex = 1
        '
        'Sauce_Tab
        '
        Me.Sauce_Tab.Controls.Add(Me.Sauce_cnt)
        Me.Sauce_Tab.Controls.Add(Me.Sauce_List)
        Me.Sauce_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Sauce_Tab.Name = "Sauce_Tab"
        Me.Sauce_Tab.Size = New System.Drawing.Size(595, 230)
        Me.Sauce_Tab.TabIndex = 5
        Me.Sauce_Tab.Text = "Sauce"
        Me.Sauce_Tab.UseVisualStyleBackColor = True
        '
        'Sauce_cnt
        '
        Me.Sauce_cnt.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sauce_cnt.Location = New System.Drawing.Point(3, 3)
        Me.Sauce_cnt.Name = "Sauce_cnt"
        Me.Sauce_cnt.Size = New System.Drawing.Size(133, 19)
        Me.Sauce_cnt.TabIndex = 13
        Me.Sauce_cnt.Text = "Recipe Count:"
        '
        'Sauce_List
        '
        Me.Sauce_List.BackColor = System.Drawing.Color.Black
        Me.Sauce_List.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sauce_List.ForeColor = System.Drawing.Color.Lime
        Me.Sauce_List.FormattingEnabled = True
        Me.Sauce_List.ItemHeight = 18
        Me.Sauce_List.Location = New System.Drawing.Point(6, 25)
        Me.Sauce_List.Name = "Sauce_List"
        Me.Sauce_List.Size = New System.Drawing.Size(585, 202)
        Me.Sauce_List.Sorted = True
        Me.Sauce_List.TabIndex = 1
        '
        'Side_Tab
        '
        Me.Side_Tab.Controls.Add(Me.side_cnt)
        Me.Side_Tab.Controls.Add(Me.Side_List)
        Me.Side_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Side_Tab.Name = "Side_Tab"
        Me.Side_Tab.Size = New System.Drawing.Size(595, 230)
        Me.Side_Tab.TabIndex = 6
        Me.Side_Tab.Text = "Side"
        Me.Side_Tab.UseVisualStyleBackColor = True
        '
        'side_cnt
        '
        Me.side_cnt.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.side_cnt.Location = New System.Drawing.Point(3, 3)
        Me.side_cnt.Name = "side_cnt"
        Me.side_cnt.Size = New System.Drawing.Size(133, 19)
        Me.side_cnt.TabIndex = 13
        Me.side_cnt.Text = "Recipe Count:"
        '
        'Side_List
        '
        Me.Side_List.BackColor = System.Drawing.Color.Black
        Me.Side_List.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Side_List.ForeColor = System.Drawing.Color.Lime
        Me.Side_List.FormattingEnabled = True
        Me.Side_List.ItemHeight = 18
        Me.Side_List.Location = New System.Drawing.Point(3, 25)
        Me.Side_List.Name = "Side_List"
        Me.Side_List.Size = New System.Drawing.Size(588, 202)
        Me.Side_List.Sorted = True
        Me.Side_List.TabIndex = 1
        '
        'Other_Tab
        '
        Me.Other_Tab.Controls.Add(Me.o__cnt)
        Me.Other_Tab.Controls.Add(Me.other_list)
        Me.Other_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Other_Tab.Name = "Other_Tab"
        Me.Other_Tab.Padding = New System.Windows.Forms.Padding(3)
        Me.Other_Tab.Size = New System.Drawing.Size(595, 230)
        Me.Other_Tab.TabIndex = 8
        Me.Other_Tab.Text = "Other"
        Me.Other_Tab.UseVisualStyleBackColor = True
        '
        'o__cnt
        '
        Me.o__cnt.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.o__cnt.Location = New System.Drawing.Point(6, 0)
        Me.o__cnt.Name = "o__cnt"
        Me.o__cnt.Size = New System.Drawing.Size(133, 19)
        Me.o__cnt.TabIndex = 11
        Me.o__cnt.Text = "Recipe Count:"
        '
        'other_list
        '
        Me.other_list.BackColor = System.Drawing.Color.Black
        Me.other_list.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.other_list.ForeColor = System.Drawing.Color.Lime
        Me.other_list.FormattingEnabled = True
        Me.other_list.ItemHeight = 18
        Me.other_list.Location = New System.Drawing.Point(6, 22)
        Me.other_list.Name = "other_list"
        Me.other_list.Size = New System.Drawing.Size(586, 202)
        Me.other_list.Sorted = True
        Me.other_list.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.crock_cnt)
        Me.TabPage1.Controls.Add(Me.CrockList)
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(595, 230)
        Me.TabPage1.TabIndex = 9
        Me.TabPage1.Text = "Crock Pot"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'crock_cnt
        '
        Me.crock_cnt.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crock_cnt.Location = New System.Drawing.Point(3, 3)
        Me.crock_cnt.Name = "crock_cnt"
        Me.crock_cnt.Size = New System.Drawing.Size(133, 19)
        Me.crock_cnt.TabIndex = 12
        Me.crock_cnt.Text = "Recipe Count:"
        '
        'CrockList
        '
        Me.CrockList.BackColor = System.Drawing.Color.Black
        Me.CrockList.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CrockList.ForeColor = System.Drawing.Color.Lime
        Me.CrockList.FormattingEnabled = True
        Me.CrockList.ItemHeight = 18
        Me.CrockList.Location = New System.Drawing.Point(3, 25)
        Me.CrockList.Name = "CrockList"
        Me.CrockList.Size = New System.Drawing.Size(588, 202)
        Me.CrockList.Sorted = True
        Me.CrockList.TabIndex = 3
        '
        'Recipe
        '
        Me.Recipe.BackColor = System.Drawing.Color.Black
        Me.Recipe.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Recipe.ForeColor = System.Drawing.Color.Lime
        Me.Recipe.Location = New System.Drawing.Point(40, 405)
        Me.Recipe.Multiline = True
        Me.Recipe.Name = "Recipe"
        Me.Recipe.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Recipe.Size = New System.Drawing.Size(599, 263)
        Me.Recipe.TabIndex = 1
        '
        'Active_Tab
        '
        Me.Active_Tab.Enabled = True
        '
        'Search_For
        '
        Me.Search_For.Location = New System.Drawing.Point(465, 24)
        Me.Search_For.Name = "Search_For"
        Me.Search_For.Size = New System.Drawing.Size(100, 20)
        Me.Search_For.TabIndex = 4
        Me.Search_For.Visible = False
        '
        'Print
        '
        Me.Print.BackColor = System.Drawing.Color.Gainsboro
        Me.Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.ForeColor = System.Drawing.Color.Black
        Me.Print.Location = New System.Drawing.Point(15, 19)
        Me.Print.Name = "Print"
        Me.Print.Size = New System.Drawing.Size(101, 24)
        Me.Print.TabIndex = 5
        Me.Print.Text = "Print Recipe"
        Me.Print.UseVisualStyleBackColor = False
        '
        'Entry_Name
        '
        Me.Entry_Name.AutoSize = True
        Me.Entry_Name.Font = New System.Drawing.Font("Palatino Linotype", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Entry_Name.Location = New System.Drawing.Point(45, 376)
        Me.Entry_Name.Name = "Entry_Name"
        Me.Entry_Name.Size = New System.Drawing.Size(97, 26)
        Me.Entry_Name.TabIndex = 6
        Me.Entry_Name.Text = "Dish Title:"
        '
        'Customform
        '
        Me.Customform.BackColor = System.Drawing.Color.Gainsboro
        Me.Customform.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Customform.ForeColor = System.Drawing.Color.Black
        Me.Customform.Location = New System.Drawing.Point(148, 47)
        Me.Customform.Name = "Customform"
        Me.Customform.Size = New System.Drawing.Size(120, 24)
        Me.Customform.TabIndex = 8
        Me.Customform.Text = "Custom Format"
        Me.Customform.UseVisualStyleBackColor = False
        '
        'control_box
        '
        Me.control_box.Controls.Add(Me.File_Analysis)
        Me.control_box.Controls.Add(Me.Email_Recipe)
        Me.control_box.Controls.Add(Me.show_recipe)
        Me.control_box.Controls.Add(Me.Edit_recipe)
        Me.control_box.Controls.Add(Me.Import_Recipe)
        Me.control_box.Controls.Add(Me.Gen_Book)
        Me.control_box.Controls.Add(Me.Customform)
        Me.control_box.Controls.Add(Me.Print)
        Me.control_box.Controls.Add(Me.Shop_Make)
        Me.control_box.Controls.Add(Me.Search_For)
        Me.control_box.Location = New System.Drawing.Point(42, 296)
        Me.control_box.Name = "control_box"
        Me.control_box.Size = New System.Drawing.Size(591, 77)
        Me.control_box.TabIndex = 9
        Me.control_box.TabStop = False
        Me.control_box.Text = "Control Box"
        '
        'File_Analysis
        '
        Me.File_Analysis.BackColor = System.Drawing.Color.Gainsboro
        Me.File_Analysis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.File_Analysis.ForeColor = System.Drawing.Color.Black
        Me.File_Analysis.Location = New System.Drawing.Point(456, 47)
        Me.File_Analysis.Name = "File_Analysis"
        Me.File_Analysis.Size = New System.Drawing.Size(120, 24)
        Me.File_Analysis.TabIndex = 17
        Me.File_Analysis.Text = "File Analysis"
        Me.File_Analysis.UseVisualStyleBackColor = False
        '
        'Email_Recipe
        '
        Me.Email_Recipe.BackColor = System.Drawing.Color.Gainsboro
        Me.Email_Recipe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Email_Recipe.ForeColor = System.Drawing.Color.Black
        Me.Email_Recipe.Location = New System.Drawing.Point(456, 19)
        Me.Email_Recipe.Name = "Email_Recipe"
        Me.Email_Recipe.Size = New System.Drawing.Size(120, 24)
        Me.Email_Recipe.TabIndex = 16
        Me.Email_Recipe.Text = "Email Recipe"
        Me.Email_Recipe.UseVisualStyleBackColor = False
        '
        'show_recipe
        '
        Me.show_recipe.BackColor = System.Drawing.Color.Gainsboro
        Me.show_recipe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.show_recipe.ForeColor = System.Drawing.Color.Black
        Me.show_recipe.Location = New System.Drawing.Point(274, 47)
        Me.show_recipe.Name = "show_recipe"
        Me.show_recipe.Size = New System.Drawing.Size(176, 24)
        Me.show_recipe.TabIndex = 12
        Me.show_recipe.Text = "Display Full Recipe Text"
        Me.show_recipe.UseVisualStyleBackColor = False
        '
        'Edit_recipe
        '
        Me.Edit_recipe.BackColor = System.Drawing.Color.Gainsboro
        Me.Edit_recipe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Edit_recipe.ForeColor = System.Drawing.Color.Black
        Me.Edit_recipe.Location = New System.Drawing.Point(15, 47)
        Me.Edit_recipe.Name = "Edit_recipe"
        Me.Edit_recipe.Size = New System.Drawing.Size(127, 24)
        Me.Edit_recipe.TabIndex = 11
        Me.Edit_recipe.Text = "Edit Recipe"
        Me.Edit_recipe.UseVisualStyleBackColor = False
        '
        'Import_Recipe
        '
        Me.Import_Recipe.BackColor = System.Drawing.Color.Gainsboro
        Me.Import_Recipe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Import_Recipe.ForeColor = System.Drawing.Color.Black
        Me.Import_Recipe.Location = New System.Drawing.Point(274, 20)
        Me.Import_Recipe.Name = "Import_Recipe"
        Me.Import_Recipe.Size = New System.Drawing.Size(176, 24)
        Me.Import_Recipe.TabIndex = 10
        Me.Import_Recipe.Text = "Import Recipe to Converter"
        Me.Import_Recipe.UseVisualStyleBackColor = False
        '
        'Gen_Book
        '
        Me.Gen_Book.BackColor = System.Drawing.Color.Gainsboro
        Me.Gen_Book.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gen_Book.ForeColor = System.Drawing.Color.Black
        Me.Gen_Book.Location = New System.Drawing.Point(122, 20)
        Me.Gen_Book.Name = "Gen_Book"
        Me.Gen_Book.Size = New System.Drawing.Size(146, 24)
        Me.Gen_Book.TabIndex = 9
        Me.Gen_Book.Text = "Generate Cookbook"
        Me.Gen_Book.UseVisualStyleBackColor = False
        '
        'Shop_Make
        '
        Me.Shop_Make.AutoSize = True
        Me.Shop_Make.Location = New System.Drawing.Point(456, 50)
        Me.Shop_Make.Name = "Shop_Make"
        Me.Shop_Make.Size = New System.Drawing.Size(120, 17)
        Me.Shop_Make.TabIndex = 14
        Me.Shop_Make.Text = "Make Shopping List"
        Me.Shop_Make.UseVisualStyleBackColor = True
        Me.Shop_Make.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 267)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(378, 23)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Double - click the recipe above to open it in the box below"
        '
        'ov_al_cnt
        '
        Me.ov_al_cnt.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ov_al_cnt.Location = New System.Drawing.Point(417, 271)
        Me.ov_al_cnt.Name = "ov_al_cnt"
        Me.ov_al_cnt.Size = New System.Drawing.Size(226, 19)
        Me.ov_al_cnt.TabIndex = 15
        Me.ov_al_cnt.Text = "Overall Recipe Count:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(645, 42)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(347, 248)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(645, 429)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(347, 239)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        '
        'PicNFO
        '
        Me.PicNFO.BackColor = System.Drawing.Color.Gainsboro
        Me.PicNFO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicNFO.ForeColor = System.Drawing.Color.Black
        Me.PicNFO.Location = New System.Drawing.Point(761, 398)
        Me.PicNFO.Name = "PicNFO"
        Me.PicNFO.Size = New System.Drawing.Size(120, 28)
        Me.PicNFO.TabIndex = 18
        Me.PicNFO.Text = "More Picture Info"
        Me.PicNFO.UseVisualStyleBackColor = False
        '
        'SpecCode
        '
        Me.SpecCode.BackColor = System.Drawing.Color.Black
        Me.SpecCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecCode.ForeColor = System.Drawing.Color.Lime
        Me.SpecCode.Location = New System.Drawing.Point(645, 296)
        Me.SpecCode.Multiline = True
        Me.SpecCode.Name = "SpecCode"
        Me.SpecCode.Size = New System.Drawing.Size(347, 92)
        Me.SpecCode.TabIndex = 19
        Me.SpecCode.Text = "--------------------------------------------" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ATTACHED PICTURE:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do" & _
            "uble-click to set picture 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Double-click to set picture 2"
        Me.SpecCode.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(683, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(271, 35)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "If the picture doesn't change,  there is no picture for the recipe you chose."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FoodCoster
        '
        Me.FoodCoster.AutoSize = True
        Me.FoodCoster.Location = New System.Drawing.Point(498, 376)
        Me.FoodCoster.Name = "FoodCoster"
        Me.FoodCoster.Size = New System.Drawing.Size(88, 17)
        Me.FoodCoster.TabIndex = 21
        Me.FoodCoster.Text = "Food Costing"
        Me.FoodCoster.UseVisualStyleBackColor = True
        Me.FoodCoster.Visible = False
        '
        'Recipe_View
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1000, 679)
        Me.Controls.Add(Me.FoodCoster)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SpecCode)
        Me.Controls.Add(Me.PicNFO)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.control_box)
        Me.Controls.Add(Me.ov_al_cnt)
        Me.Controls.Add(Me.Entry_Name)
        Me.Controls.Add(Me.Recipe)
        Me.Controls.Add(Me.Recipe_Set)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Recipe_View"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recipe Viewer"
        Me.Recipe_Set.ResumeLayout(False)
        Me.App_Tab.ResumeLayout(False)
        Me.Dess_Tab.ResumeLayout(False)
        Me.Drink_Tab.ResumeLayout(False)
        Me.Ent_Tab.ResumeLayout(False)
        Me.break_tab.ResumeLayout(False)
        Me.Sand_Tab.ResumeLayout(False)
        Me.Sauce_Tab.ResumeLayout(False)
        Me.Side_Tab.ResumeLayout(False)
        Me.Other_Tab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.control_box.ResumeLayout(False)
        Me.control_box.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Recipe_Set As System.Windows.Forms.TabControl
    Friend WithEvents App_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Dess_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Drink_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Ent_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Sand_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Sauce_Tab As System.Windows.Forms.TabPage
    Friend WithEvents App_List As System.Windows.Forms.ListBox
    Friend WithEvents Side_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Recipe As System.Windows.Forms.TextBox
    Friend WithEvents Active_Tab As System.Windows.Forms.Timer
    Friend WithEvents Search_For As System.Windows.Forms.TextBox
    Friend WithEvents Dess_List As System.Windows.Forms.ListBox
    Friend WithEvents Drink_List As System.Windows.Forms.ListBox
    Friend WithEvents Ent_List As System.Windows.Forms.ListBox
    Friend WithEvents Sand_List As System.Windows.Forms.ListBox
    Friend WithEvents Sauce_List As System.Windows.Forms.ListBox
    Friend WithEvents Side_List As System.Windows.Forms.ListBox
    Friend WithEvents Print As System.Windows.Forms.Button
    Friend WithEvents Entry_Name As System.Windows.Forms.Label
    Friend WithEvents Customform As System.Windows.Forms.Button
    Friend WithEvents control_box As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents break_tab As System.Windows.Forms.TabPage
    Friend WithEvents break_list As System.Windows.Forms.ListBox
    Friend WithEvents Other_Tab As System.Windows.Forms.TabPage
    Friend WithEvents other_list As System.Windows.Forms.ListBox
    Friend WithEvents Gen_Book As System.Windows.Forms.Button
    Friend WithEvents Import_Recipe As System.Windows.Forms.Button
    Friend WithEvents Edit_recipe As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents CrockList As System.Windows.Forms.ListBox
    Friend WithEvents App_cnt As System.Windows.Forms.Label
    Friend WithEvents dessert_cnt As System.Windows.Forms.Label
    Friend WithEvents drink_cnt As System.Windows.Forms.Label
    Friend WithEvents ent_cnt As System.Windows.Forms.Label
    Friend WithEvents break_cnt As System.Windows.Forms.Label
    Friend WithEvents Sand_cnt As System.Windows.Forms.Label
    Friend WithEvents Sauce_cnt As System.Windows.Forms.Label
    Friend WithEvents side_cnt As System.Windows.Forms.Label
    Friend WithEvents o__cnt As System.Windows.Forms.Label
    Friend WithEvents crock_cnt As System.Windows.Forms.Label
    Friend WithEvents show_recipe As System.Windows.Forms.Button
    Friend WithEvents Shop_Make As System.Windows.Forms.CheckBox
    Friend WithEvents Email_Recipe As System.Windows.Forms.Button
    Friend WithEvents ov_al_cnt As System.Windows.Forms.Label
    Friend WithEvents File_Analysis As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicNFO As System.Windows.Forms.Button
    Friend WithEvents SpecCode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FoodCoster As System.Windows.Forms.CheckBox
End Class
