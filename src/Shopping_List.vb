Public Class Shopping_List
#Region "Variable Declarations"
    ''' <summary>
    ''' For each category, index 0 holds the first and index 1 the last list index of its group,
    ''' both inclusive. They are rebuilt on every scan.
    ''' </summary>
    Dim App_Range(2), Break_Range(2), Crock_Range(2), Dessert_Range(2), Drink_Range(2), Entree_Range(2), Other_Range(2), Sand_Range(2) As Integer
    Dim Sauce_Range(2), Side_Range(2) As Integer 'These arrays will hold the values for the various categories for the comparisons

#End Region

    ''' <summary>
    ''' This builds the category ranges from the separators, sorts each ticked dish into its
    ''' category file, finds the dish by title in that file, and adds its ingredient lines to
    ''' Ingred_list. It adds to the list without clearing it first.
    ''' </summary>
    Private Sub Dish_Scan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dish_Scan.Click
        'This code will scan the recipe list. When it reached the end of a group (the indicated by the "----" it will assign the appropriate range for that section. It will then check each checked item and determine if it's within that range, if it is, it will add that item to the list of files to check

        On Error GoTo DS_error

        Dim tr_obj As System.IO.StreamReader 'Object in charge of open, reading, closing the text file that contains the recipe
        Dim Cat_Change_Count As Integer = 0 'Checks when the item belongs to a new category
        Dim Checked_Index As Object
        Dim m As Integer = 0 'Counter for for..loop
        Dim b As Integer 'Counter for the recipe list loop and the file loop
        Dim line_count As Long = 0 'Total line count of the file (for error reporting only)
        Dim ReadLine_Bool As Boolean 'Boolean to determine when to stop reading in the recipe
        Dim Item_List(500) As Object 'What file each dish needs to be read in from
        Dim Dish_List(500) As String 'What dishes need to be read in from each file
        Dim Recipe_Name As Object 'Holds the clean recipe from the file
        Dim Total_Count As Integer = 0 'How many total dishes need to be read in
        Dim All_Lines As String, p As Integer 'Prepares the ingredientlist and keeps track of what line is currently being input
        Dim Ingred_String As String 'Only contains the ingredients
        Dim Nxt_cut As String 'Line that was read in from the recipe file
        Dim Dir_Line, Ing_Index As Integer 'Index for the ingredient's position and the first direction indexed to said position


        '------------checks what items are checked in a listbox and automatically determines the range of checked boxes to check the items of,
        'otherwise every selected item on the list would be checked which would take forever

        For b = 0 To Recipe_List.Items.Count - 1 'This loop will determine where the beginning and ending ranges are for the break down of the list file
            ' A line starting with five dashes is a category separator. Each category takes two
            ' separators, its start and its end, so m counts 0 then 1, and the categories must
            ' appear in the list in the order of the cases below.
            If Microsoft.VisualBasic.Left(Recipe_List.Items.Item(b), 5) = "-----" Then
                Select Case Cat_Change_Count
                    Case 0 'Appetizers
                        If m = 0 Then 'This will make sure that the index starts at zero for arrays!
                            App_Range(m) = b
                        Else
                            ' Only the Appetizer end stops one item before its closing separator.
                            ' The other categories store the separator's own index as their end.
                            App_Range(m) = b - 1
                        End If
                        m = m + 1
                        If m = 2 Then
                            m = 0
                            Cat_Change_Count = Cat_Change_Count + 1
                            ' Stepping b back makes the Next land on this same separator again, so
                            ' it is also read as the opening separator of the next category.
                            ' Example: separators at 0, 12 and 20 give Appetizers 0 to 11 and
                            ' Dessert 12 to 20.
                            b = b - 1
                        End If

                    Case 1 'Dessert
                        If m = 0 Then 'This will make sure that the index starts at zero for arrays!
                            Dessert_Range(m) = b
                        Else
                            Dessert_Range(m) = b
                        End If
                        m = m + 1
                        If m = 2 Then
                            m = 0
                            Cat_Change_Count = Cat_Change_Count + 1
                            b = b - 1
                        End If

                    Case 2 'Crock
                        If m = 0 Then 'This will make sure that the index starts at zero for arrays!
                            Crock_Range(m) = b
                        Else
                            Crock_Range(m) = b
                        End If
                        m = m + 1
                        If m = 2 Then
                            m = 0
                            Cat_Change_Count = Cat_Change_Count + 1
                            b = b - 1
                        End If

                    Case 3 'Drink
                        If m = 0 Then 'This will make sure that the index starts at zero for arrays!
                            Drink_Range(m) = b
                        Else
                            Drink_Range(m) = b
                        End If
                        m = m + 1
                        If m = 2 Then
                            m = 0
                            Cat_Change_Count = Cat_Change_Count + 1
                            b = b - 1
                        End If

                    Case 4 'Entree
                        If m = 0 Then 'This will make sure that the index starts at zero for arrays!
                            Entree_Range(m) = b
                        Else
                            Entree_Range(m) = b
                        End If
                        m = m + 1
                        If m = 2 Then
                            m = 0
                            Cat_Change_Count = Cat_Change_Count + 1
                            b = b - 1
                        End If

                    Case 5 'Break
                        If m = 0 Then 'This will make sure that the index starts at zero for arrays!
                            Break_Range(m) = b
                        Else
                            Break_Range(m) = b
                        End If
                        m = m + 1
                        If m = 2 Then
                            m = 0
                            Cat_Change_Count = Cat_Change_Count + 1
                            b = b - 1
                        End If

                    Case 6 'Sand
                        If m = 0 Then 'This will make sure that the index starts at zero for arrays!
                            Sand_Range(m) = b
                        Else
                            Sand_Range(m) = b
                        End If
                        m = m + 1
                        If m = 2 Then
                            m = 0
                            Cat_Change_Count = Cat_Change_Count + 1
                            b = b - 1
                        End If

                    Case 7 'Other
                        If m = 0 Then 'This will make sure that the index starts at zero for arrays!
                            Other_Range(m) = b
                        Else
                            Other_Range(m) = b
                        End If
                        m = m + 1
                        If m = 2 Then
                            m = 0
                            Cat_Change_Count = Cat_Change_Count + 1
                            b = b - 1
                        End If

                    Case 8 'Sauce
                        If m = 0 Then 'This will make sure that the index starts at zero for arrays!
                            Sauce_Range(m) = b
                        Else
                            Sauce_Range(m) = b
                        End If
                        m = m + 1
                        If m = 2 Then
                            m = 0
                            Cat_Change_Count = Cat_Change_Count + 1
                            b = b - 1
                        End If

                    Case 9 'Side
                        ' Side is the last category and has no closing separator, so its end is
                        ' the last item in the list. Any later separator leaves m at 0 and moves
                        ' the start to that separator.
                        If m = 0 Then 'This will make sure that the index starts at zero for arrays!
                            Side_Range(m) = b
                            Side_Range(1) = Recipe_List.Items.Count - 1
                        End If

                End Select
            End If
        Next

        '------------checks what items are checked in a listbox and automatically determines the range of checked boxes to check the items of,
        'otherwise every selected item on the list would be checked which would take forever

        Dim a As Integer 'Used for the number of spots in the file list array

        For a = 0 To Recipe_List.CheckedItems.Count - 1 'Search every checked index for what group it resides in
            ' CheckedIndices and CheckedItems list the same entries in the same order, so position
            ' a in both refers to one dish.
            Checked_Index = Recipe_List.CheckedIndices.Item(a)

            ' The groups are tested in this fixed order and the first match wins, so an index that
            ' falls in two ranges goes to the earlier group.
            If Checked_Index >= App_Range(0) And Checked_Index <= App_Range(1) Then 'Checks if in Appetizers group
                Item_List(Total_Count) = "Appetizer" 'Add it to what FILE to check
                Dish_List(Total_Count) = Recipe_List.CheckedItems.Item(a) 'Add it to what DISH to check in the file later
                Total_Count = Total_Count + 1
                GoTo Next_checked_item
            End If
            If Checked_Index >= Dessert_Range(0) And Checked_Index <= Dessert_Range(1) Then 'Checks if in Dessert group
                Item_List(Total_Count) = "Dessert"
                Dish_List(Total_Count) = Recipe_List.CheckedItems.Item(a) 'Add it to what DISH to check in the file later
                Total_Count = Total_Count + 1
                GoTo Next_checked_item
            End If
            If Checked_Index >= Drink_Range(0) And Checked_Index <= Drink_Range(1) Then 'Checks if in Drinks group
                Item_List(Total_Count) = "Drink"
                Dish_List(Total_Count) = Recipe_List.CheckedItems.Item(a) 'Add it to what DISH to check in the file later
                Total_Count = Total_Count + 1
                GoTo Next_checked_item
            End If
            If Checked_Index >= Entree_Range(0) And Checked_Index <= Entree_Range(1) Then 'Checks if in Entrees group
                Item_List(Total_Count) = "Entree"
                Dish_List(Total_Count) = Recipe_List.CheckedItems.Item(a) 'Add it to what DISH to check in the file later
                Total_Count = Total_Count + 1
                GoTo Next_checked_item
            End If
            If Checked_Index >= Break_Range(0) And Checked_Index <= Break_Range(1) Then 'Checks if in Breakfast group
                Item_List(Total_Count) = "Breakfast"
                Dish_List(Total_Count) = Recipe_List.CheckedItems.Item(a) 'Add it to what DISH to check in the file later
                Total_Count = Total_Count + 1
                GoTo Next_checked_item
            End If
            If Checked_Index >= Sand_Range(0) And Checked_Index <= Sand_Range(1) Then 'Checks if in Sandwich group
                Item_List(Total_Count) = "Sandwich"
                Dish_List(Total_Count) = Recipe_List.CheckedItems.Item(a) 'Add it to what DISH to check in the file later
                Total_Count = Total_Count + 1
                GoTo Next_checked_item
            End If
            If Checked_Index >= Sauce_Range(0) And Checked_Index <= Sauce_Range(1) Then 'Checks if in Sauce group
                Item_List(Total_Count) = "Sauce"
                Dish_List(Total_Count) = Recipe_List.CheckedItems.Item(a) 'Add it to what DISH to check in the file later
                Total_Count = Total_Count + 1
                GoTo Next_checked_item
            End If
            If Checked_Index >= Side_Range(0) And Checked_Index <= Side_Range(1) Then 'Checks if in Side group
                Item_List(Total_Count) = "Side"
                Dish_List(Total_Count) = Recipe_List.CheckedItems.Item(a) 'Add it to what DISH to check in the file later
                Total_Count = Total_Count + 1
                GoTo Next_checked_item
            End If
            If Checked_Index >= Other_Range(0) And Checked_Index <= Other_Range(1) Then 'Checks if in Other group
                Item_List(Total_Count) = "Other"
                Dish_List(Total_Count) = Recipe_List.CheckedItems.Item(a) 'Add it to what DISH to check in the file later
                Total_Count = Total_Count + 1
                GoTo Next_checked_item
            End If
            If Checked_Index >= Crock_Range(0) And Checked_Index <= Crock_Range(1) Then 'Checks if in Crock pots group
                Item_List(Total_Count) = "Crock Pot"
                Dish_List(Total_Count) = Recipe_List.CheckedItems.Item(a) 'Add it to what DISH to check in the file later
                Total_Count = Total_Count + 1
                GoTo Next_checked_item
            End If

Next_checked_item:
            If Total_Count = 500 Then Exit For 'Exit for all, user has no reason for selecting more than 500 recapes in one day
        Next

        For b = 0 To (Total_Count - 1)

            ' The group name picks the file, for example "Crock Pot" reads Recipes\Crock Pot.txt
            ' under the program folder.
            Dim Recipes_file As String = My.Application.Info.DirectoryPath & "\Recipes\" & Item_List(b) & ".txt" 'The category file that holds the recipe
            tr_obj = New System.IO.StreamReader(Recipes_file)
            ReadLine_Bool = False
            Dim Recipe_Lines(0 To 1000) As Object
            Dim m2 As Integer = 0

            Do 'Read the files on the scanned list in the next 2 lines
                Nxt_cut = tr_obj.ReadLine
                ' Title lines carry an 8-character prefix before the dish name. A line shorter
                ' than 8 characters makes Right fail with error 5. At the end of the file ReadLine
                ' gives Nothing, which fails with error 91.
                Recipe_Name = Microsoft.VisualBasic.Right(Nxt_cut, Nxt_cut.Length - 8) 'Strips out the recipes number and tab
                If Recipe_Name = Dish_List(b) Then 'Does the recipe that was read in, match one of the checked dishes
                    ' A recipe block runs up to and including the first line that starts with
                    ' "This recipe". Recipe_Lines holds 1001 lines, 0 to 1000.
                    Do
                        line_count = line_count + 1 'Keep track of what line it's on in case an error occurs
                        Recipe_Lines(m2) = tr_obj.ReadLine
                        m2 = m2 + 1
                    Loop Until Microsoft.VisualBasic.Left(Recipe_Lines(m2 - 1), 11) = "This recipe"
                    All_Lines = Recipe_Name & vbCrLf
                    For p = 0 To m2 'Add the buffer and non-changing data into the lists
                        All_Lines = All_Lines & "Array Index : " & p & " = " & Recipe_Lines(p) & vbCrLf
                    Next
                    ReadLine_Bool = True

                End If
                ' If no title in the file matches the dish, reading runs to the end of the file,
                ' and error 91 then ends the scan with a message, skipping any dishes still left.
                line_count = line_count + 1 'Keep track of what line it's on in case an error occurs
            Loop Until ReadLine_Bool = True
            tr_obj.Close()

            '------------This next portion of code works to pull the ingredients list from the dish_name file
            Dim c2 As Integer
            ' The markers must match exactly, trailing spaces included: two after "INGREDIENTS :"
            ' and one after "DIRECTIONS :". Lines before index 9 are never searched.
            For c2 = 9 To m2
                If Recipe_Lines(c2) = "INGREDIENTS :  " Then Ing_Index = c2
                If Recipe_Lines(c2) = "DIRECTIONS : " Then Dir_Line = c2 - 1
            Next
            Ingred_String = ""
            Ingred_list.Items.Add("Ingredient List for : " & Recipe_Name)
            ' Ingredients are the lines after the INGREDIENTS marker up to the line just before
            ' DIRECTIONS. When a marker is not found, Ing_Index and Dir_Line keep the 0 they are
            ' reset to for each dish.
            For c2 = Ing_Index + 1 To Dir_Line
                Ingred_list.Items.Add(Recipe_Lines(c2))
            Next
            ReadLine_Bool = False
            ' line_count only counts lines within the file being read, so the error message
            ' reports a line in the current category file.
            line_count = 0 'Prepare for the next file to be read in
            ReadLine_Bool = False
            m2 = 0
            Ing_Index = 0
            Dir_Line = 0
        Next

        Exit Sub

DS_error:
        Dim errNum As Integer : errNum = Err.Number
        ' Error 5 is a line too short to strip. Error 91, a dish not found in its file, and any
        ' other error end the scan with their number and description.
        If tr_obj IsNot Nothing Then tr_obj.Close()
        Select Case errNum
            Case 5
                MsgBox("An error # " & Err.Number & " has occurred. This means " & Err.Description & " This occurred reading part of a file. The line # is " & line_count & ". The last successful read in was " & Recipe_Name & ". This only occurs during a read in routine where a blank line is encountered. Please go through your recipe file and delete the blank lines. " & _
                     "If this is the case, their is probably a really short line. The lines should be at least eight characters. Use ''----'' to fill a line to reach 8 characters.", , "Error Occurred")

            Case Else
                MsgBox("An error # " & Err.Number & " has occurred. This means " & Err.Description, , "Error Occurred")
        End Select

    End Sub

    ''' <summary>
    ''' This clears only the ingredient list. The ticks in Recipe_List stay, so scanning again adds
    ''' the same dishes back.
    ''' </summary>
    Private Sub ClearList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearList.Click
        Ingred_list.Items.Clear()
    End Sub

    Private Sub Export_List_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Export_List.Click

        On Error GoTo export_list_error

        ' The StreamWriter replaces any earlier Shopping List.txt. If the Exports folder is
        ' missing, the error goes to the handler below and no file is written.
        Dim tr_obj As System.IO.StreamWriter = New System.IO.StreamWriter(My.Application.Info.DirectoryPath & "\Recipes\Exports\Shopping List.txt")
        Dim Question As String
        Dim a As Integer

        For a = 0 To Ingred_list.Items.Count - 1
            tr_obj.WriteLine(Ingred_list.Items.Item(a))
        Next
        ' The writer is flushed and closed before the prompt, so the file is complete when it is
        ' opened.
        tr_obj.Flush()
        tr_obj.Close()

        Question = MsgBox("File exported to:" & vbCrLf & vbCrLf & My.Application.Info.DirectoryPath & "\Recipes\Exports\Shopping List.txt. Would you like to open the file now?", MsgBoxStyle.YesNo, "Export Complete... Open?")
        'creates the shopping list file from the recapes that were scanned at the Scan button
        If Question = vbYes Then Process.Start(My.Application.Info.DirectoryPath & "\Recipes\Exports\Shopping List.txt")

        Exit Sub

export_list_error:
        MsgBox("An error # " & Err.Number & " has occurred. This means " & Err.Description)
    End Sub

    Private Sub email2Phone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles email2Phone.Click
        ' Sets the text of Emailer.ref_form before the Emailer screen is shown.
        Emailer.ref_form.Text = "Shopping List Manager"
        My.Application.DoEvents()
        Emailer.Show()
    End Sub 'Brings up the form used to email the shopping list file to the phone

    Private Sub Custom_list_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles show_Custom_list.Click
        Custom_List.Show()
    End Sub 'Brings up the custom list form which allows users to enter ThierOwn shopping lists

    Private Sub Setup_Email_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup_Email.Click
        Email_List.Show()
    End Sub 'Brings up the form that allows the user to set up the email database containing the email and passwards and sms gateways used for delivering text messages

    Private Sub Shopping_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
