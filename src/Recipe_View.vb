Imports System.IO

''' <summary>
''' The recipe viewer form. Each category file starts with two header lines, then holds records back
''' to back. A record runs from its first line, whose text after the first eight characters is the
''' list name, to a line starting "This rec". One more closing line follows it.
''' </summary>
Public Class Recipe_View
    ''' <summary>
    ''' Holds the full first line of the record last shown, prefix included.
    ''' </summary>
    Dim RecipeName As String 'Just making it a dimension to pass it around to the otber parts of the code
    ''' <summary>
    ''' Holds the last line read by File_Analysis, along with its running number.
    ''' </summary>
    Dim Err_Track As String

    Private Sub Recipe_View_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'This is the reviewer form/load statement for the recipe listing section of the program

        'Create Folder if not there
        My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath + "\Recipes")
        On Error GoTo Err_Section
        ' This stays True only when all ten category files already existed. If even one file gets
        ' created on this run, the whole read-in block below is skipped, and every list and count
        ' stays empty until the form is loaded again.
        Dim b_rdme As Boolean
        b_rdme = True
        On Error GoTo Err_Section
        '--------------------------------------APPETIZER-----------------------------------------------------------
        If (Not (My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\Recipes\APPETIZER.txt"))) Then
            ' A new file gets just the booklet title and a dashed line. The readers below and the
            ' double-click handlers skip exactly these two lines.
            Using writer As New StreamWriter(My.Application.Info.DirectoryPath + "\Recipes\APPETIZER.txt")
                writer.WriteLine("APPETIZERS RECIPE BOOKLET")
                writer.WriteLine("----------------------------------------")
                writer.Close() 'Close definitely has to go before the connections session is reopened. This is necesary. MANDATORY!!!.
                b_rdme = False
            End Using
        End If
        '--------------------------------------OTHER--------------------------------------------------------
        If (Not (My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\Recipes\OTHER.txt"))) Then
            Using writer As New StreamWriter(My.Application.Info.DirectoryPath + "\Recipes\OTHER.txt")
                writer.WriteLine("OTHER ITEMS RECIPE BOOKLET")
                writer.WriteLine("----------------------------------------")
                writer.Close() 'Close definitely has to go before the connections session is reopened. This is necesary. MANDATORY!!!.
                b_rdme = False
            End Using
        End If
        '--------------------------------------SIDE--------------------------------------------------------
        If (Not (My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\Recipes\SIDE.txt"))) Then
            Using writer As New StreamWriter(My.Application.Info.DirectoryPath + "\Recipes\SIDE.txt")
                writer.WriteLine("SIDES RECIPE BOOKLET")
                writer.WriteLine("----------------------------------------")
                writer.Close() 'Close definitely has to go before the connections session is reopened. This is necesary. MANDATORY!!!.
                b_rdme = False
            End Using
        End If
        '--------------------------------------CROCK POT--------------------------------------------------------
        If (Not (My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\Recipes\CROCK POT.txt"))) Then
            Using writer As New StreamWriter(My.Application.Info.DirectoryPath + "\Recipes\CROCK POT.txt")
                writer.WriteLine("CROCK POT RECIPE BOOKLET")
                writer.WriteLine("----------------------------------------")
                writer.Close() 'Close definitely has to go before the connections session is reopened. This is necesary. MANDATORY!!!.
                b_rdme = False
            End Using
        End If
        '--------------------------------------ENTREE--------------------------------------------------------
        If (Not (My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\Recipes\ENTREE.txt"))) Then
            Using writer As New StreamWriter(My.Application.Info.DirectoryPath + "\Recipes\ENTREE.txt")
                writer.WriteLine("ENTREES RECIPE BOOKLET")
                writer.WriteLine("----------------------------------------")
                writer.Close() 'Close definitely has to go before the connections session is reopened. This is necesary. MANDATORY!!!.
                b_rdme = False
            End Using
        End If
        '--------------------------------------DESSERT-----------------------------------------------------------
        If (Not (My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\Recipes\DESSERT.txt"))) Then
            Using writer As New StreamWriter(My.Application.Info.DirectoryPath + "\Recipes\DESSERT.txt")
                writer.WriteLine("DESSERT RECIPE BOOKLET")
                writer.WriteLine("----------------------------------------")
                writer.Close() 'Close definitely has to go before the connections session is reopened. This is necesary. MANDATORY!!!.
                b_rdme = False
            End Using
        End If
        '--------------------------------------DRINK-----------------------------------------------------------
        If (Not (My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\Recipes\DRINK.txt"))) Then
            Using writer As New StreamWriter(My.Application.Info.DirectoryPath + "\Recipes\DRINK.txt")
                writer.WriteLine("DRINKS RECIPE BOOKLET")
                writer.WriteLine("----------------------------------------")
                writer.Close() 'Close definitely has to go before the connections session is reopened. This is necesary. MANDATORY!!!.
                b_rdme = False
            End Using
        End If
        '--------------------------------------BREAK-FAST-----------------------------------------------------------
        If (Not (My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\Recipes\BREAKFAST.txt"))) Then
            Using writer As New StreamWriter(My.Application.Info.DirectoryPath + "\Recipes\BREAKFAST.txt")
                writer.WriteLine("BREAKFAST RECIPE BOOKLET")
                writer.WriteLine("----------------------------------------")
                writer.Close() 'Close definitely has to go before the connections session is reopened. This is necesary. MANDATORY!!!.
                b_rdme = False
            End Using
        End If
        '--------------------------------------SANDWICH-----------------------------------------------------------
        If (Not (My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\Recipes\SANDWICH.txt"))) Then
            Using writer As New StreamWriter(My.Application.Info.DirectoryPath + "\Recipes\SANDWICH.txt")
                writer.WriteLine("SANDWICH RECIPE BOOKLET")
                writer.WriteLine("----------------------------------------")
                writer.Close() 'Close definitely has to go before the connections session is reopened. This is necesary. MANDATORY!!!.
                b_rdme = False
            End Using
        End If
        '--------------------------------------SAUCE-----------------------------------------------------------
        If (Not (My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\Recipes\SAUCE.txt"))) Then
            Using writer As New StreamWriter(My.Application.Info.DirectoryPath + "\Recipes\SAUCE.txt")
                writer.WriteLine("SAUCE RECIPE BOOKLET")
                writer.WriteLine("----------------------------------------")
                writer.Close() 'Close definitely has to go before the connections session is reopened. This is necesary. MANDATORY!!!.
                b_rdme = False
            End Using
        End If
        '----------------------------------------------------------------------------------------------------------------------------------------
        If b_rdme = True Then
            Dim cnt As Integer
            ' One buffer is shared by all ten category reads. A record longer than 1001 lines runs
            ' past the end, and the error lands in Err_Section.
            Dim record_lines(1000) As String
            cnt = 0
            '--------------------------------------APPETIZER-----------------------------------------------------------
            Using appet As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\APPETIZER.txt")
                'Only appetizer has no top line of
                'Line-=-=-=-=-=-=-=-=-=-=-=-=
                'Shop_Make carries to Recipe Viewer without problem. Used with loops to shop
                If Shop_Make.Checked = True Then
                    ' Headers and names go to Shopping_List in the order the categories are read
                    ' here: appetizer, dessert, crock pot, drink, entree, breakfast, sandwich,
                    ' other, sauce, side.
                    Shopping_List.Recipe_List.Items.Add("-------APPETIZERS-------")
                End If
                Dim file_line As String
                Dim slot As Integer
                Dim name As String
                Dim name_length As Integer
                ' Skips the two header lines written when the file was created.
                file_line = appet.ReadLine
                file_line = appet.ReadLine
                Do
                    ' Reads one record. Every line up to and including the one starting "This rec"
                    ' goes into record_lines, and at end of file the Nothing that was read is stored
                    ' too. Afterwards only record_lines(0), the record's first line, is used.
                    Do
                        file_line = appet.ReadLine
                        record_lines(cnt) = file_line
                        cnt = cnt + 1
                        name = Microsoft.VisualBasic.Left(file_line, 8)
                    Loop Until name = "This rec" Or file_line Is Nothing
                    'Array for scanning-----------------------------------
                    file_line = appet.ReadLine
                    ' The line after the "This rec" marker was just read and dropped; normally it
                    ' is the dashed line that closes the record, as in the block PicNFO describes.
                    ' A blank or missing first line means no record, so nothing is listed.
                    ' Non-blank lines left after the last marker count as one more record and get
                    ' listed.
                    If record_lines(0) <> "" Then
                        name = record_lines(0)
                        name_length = name.Length
                        ' The first eight characters of the record's first line are dropped to get
                        ' the list name, so a 20-character line gives a 12-character name. A first
                        ' line shorter than eight characters makes the length negative, Right
                        ' raises an error and the load jumps to Err_Section.
                        name = Microsoft.VisualBasic.Right(name, name_length - 8)
                        ' App_List is sorted, so names appear alphabetically rather than in file
                        ' order.
                        App_List.Items.Add(name)
                        If Shop_Make.Checked = True Then
                            Shopping_List.Recipe_List.Items.Add(name)
                        End If
                    Else
                        'End If part of overall code
                    End If
                    ' Clearing the first 100 slots is enough, because cnt restarts at 0 and only
                    ' record_lines(0) is ever read.
                    slot = 0
                    Do
                        record_lines(slot) = ""
                        slot = slot + 1
                    Loop Until (slot > 99)
                    cnt = 0
                Loop While file_line IsNot Nothing
                appet.Close()
            End Using
            '-------------------------------------------------------------------------------------------
            '--------------------------------------DESSERT-----------------------------------------------------------
            cnt = 0
            '--------------------------------------DESSERT-----------------------------------------------------------
            Using dessert As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\DESSERT.txt")
                'Only appetizer has no top line of
                'Line-=-=-=-=-=-=-=-=-=-=-=-=
                'Shop_Make carries to Recipe Viewer without problem. Used with loops to shop
                If Shop_Make.Checked = True Then
                    Shopping_List.Recipe_List.Items.Add("-------DESSERTS-------")
                End If
                ' Same record walk as the appetizer block, with names going into Dess_List.
                Dim file_line As String
                Dim slot As Integer
                Dim name As String
                Dim name_length As Integer
                file_line = dessert.ReadLine
                file_line = dessert.ReadLine
                Do
                    Do
                        file_line = dessert.ReadLine
                        record_lines(cnt) = file_line
                        cnt = cnt + 1
                        name = Microsoft.VisualBasic.Left(file_line, 8)
                    Loop Until name = "This rec" Or file_line Is Nothing
                    'Array for scanning-----------------------------------
                    file_line = dessert.ReadLine
                    If record_lines(0) <> "" Then
                        name = record_lines(0)
                        name_length = name.Length
                        name = Microsoft.VisualBasic.Right(name, name_length - 8)
                        Dess_List.Items.Add(name)
                        If Shop_Make.Checked = True Then
                            Shopping_List.Recipe_List.Items.Add(name)
                        End If
                    Else
                        'End If part of overall code
                    End If
                    slot = 0
                    Do
                        record_lines(slot) = ""
                        slot = slot + 1
                    Loop Until (slot > 99)
                    cnt = 0
                Loop While file_line IsNot Nothing
                dessert.Close()
            End Using
            '-------------------------------------------------------------------------------------------
            '-----------------------------------------------------------------------------------------------
            '--------------------------------------CROCK POT--------------------------------------------------------
            cnt = 0
            ' Same record walk as the appetizer block, with names going into CrockList.
            Using crock As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\CROCK POT.txt")
                'Only appetizer has no top line of
                'Line-=-=-=-=-=-=-=-=-=-=-=-=
                'Shop_Make carries to Recipe Viewer without problem. Used with loops to shop
                If Shop_Make.Checked = True Then
                    Shopping_List.Recipe_List.Items.Add("-------CROCK POT-------")
                End If
                Dim file_line As String
                Dim slot As Integer
                Dim name As String
                Dim name_length As Integer
                file_line = crock.ReadLine
                file_line = crock.ReadLine
                Do
                    Do
                        file_line = crock.ReadLine
                        record_lines(cnt) = file_line
                        cnt = cnt + 1
                        name = Microsoft.VisualBasic.Left(file_line, 8)
                    Loop Until name = "This rec" Or file_line Is Nothing
                    'Array for scanning-----------------------------------
                    file_line = crock.ReadLine
                    If record_lines(0) <> "" Then
                        name = record_lines(0)
                        name_length = name.Length
                        name = Microsoft.VisualBasic.Right(name, name_length - 8)
                        CrockList.Items.Add(name)
                        If Shop_Make.Checked = True Then
                            Shopping_List.Recipe_List.Items.Add(name)
                        End If
                    Else
                        'End If part of overall code
                    End If
                    slot = 0
                    Do
                        record_lines(slot) = ""
                        slot = slot + 1
                    Loop Until (slot > 99)
                    cnt = 0
                Loop While file_line IsNot Nothing
                crock.Close()
            End Using
            '---========================================================================================================

            '--------------------------------------DRINK--------------------------------------------------------
            cnt = 0
            ' Same record walk as the appetizer block, with names going into Drink_List.
            Using drink As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\DRINK.txt")
                'Only appetizer has no top line of
                'Line-=-=-=-=-=-=-=-=-=-=-=-=
                'Shop_Make carries to Recipe Viewer without problem. Used with loops to shop
                If Shop_Make.Checked = True Then
                    Shopping_List.Recipe_List.Items.Add("-------DRINK-------")
                End If
                Dim file_line As String
                Dim slot As Integer
                Dim name As String
                Dim name_length As Integer
                file_line = drink.ReadLine
                file_line = drink.ReadLine
                Do
                    Do
                        file_line = drink.ReadLine
                        record_lines(cnt) = file_line
                        cnt = cnt + 1
                        name = Microsoft.VisualBasic.Left(file_line, 8)
                    Loop Until name = "This rec" Or file_line Is Nothing
                    'Array for scanning-----------------------------------
                    file_line = drink.ReadLine
                    If record_lines(0) <> "" Then
                        name = record_lines(0)
                        name_length = name.Length
                        name = Microsoft.VisualBasic.Right(name, name_length - 8)
                        Drink_List.Items.Add(name)
                        If Shop_Make.Checked = True Then
                            Shopping_List.Recipe_List.Items.Add(name)
                        End If
                    Else
                        'End If part of overall code
                    End If
                    slot = 0
                    Do
                        record_lines(slot) = ""
                        slot = slot + 1
                    Loop Until (slot > 99)
                    cnt = 0
                Loop While file_line IsNot Nothing
                drink.Close()
            End Using
            '---------------------------------------------------------------------------------------------------------
            '--------------------------------------ENTREE--------------------------------------------------------
            cnt = 0
            ' Same record walk as the appetizer block, with names going into Ent_List.
            Using ent As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\ENTREE.txt")
                'Only appetizer has no top line of
                'Line-=-=-=-=-=-=-=-=-=-=-=-=
                'Shop_Make carries to Recipe Viewer without problem. Used with loops to shop
                If Shop_Make.Checked = True Then
                    Shopping_List.Recipe_List.Items.Add("-------ENTREE-------")
                End If
                Dim file_line As String
                Dim slot As Integer
                Dim name As String
                Dim name_length As Integer
                file_line = ent.ReadLine
                file_line = ent.ReadLine
                Do
                    Do
                        file_line = ent.ReadLine
                        record_lines(cnt) = file_line
                        cnt = cnt + 1
                        name = Microsoft.VisualBasic.Left(file_line, 8)
                    Loop Until name = "This rec" Or file_line Is Nothing
                    'Array for scanning-----------------------------------
                    file_line = ent.ReadLine
                    If record_lines(0) <> "" Then
                        name = record_lines(0)
                        name_length = name.Length
                        name = Microsoft.VisualBasic.Right(name, name_length - 8)
                        Ent_List.Items.Add(name)
                        If Shop_Make.Checked = True Then
                            Shopping_List.Recipe_List.Items.Add(name)
                        End If
                    Else
                        'End If part of overall code
                    End If
                    slot = 0
                    Do
                        record_lines(slot) = ""
                        slot = slot + 1
                    Loop Until (slot > 99)
                    cnt = 0
                Loop While file_line IsNot Nothing
                ent.Close()
            End Using
            '----------------------------------------------------------------------------------------------------------
            '--------------------------------------BREAKFAST--------------------------------------------------------
            cnt = 0
            ' Same record walk as the appetizer block, with names going into break_list.
            Using brfs As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\BREAKFAST.txt")
                'Only appetizer has no top line of
                'Line-=-=-=-=-=-=-=-=-=-=-=-=
                'Shop_Make carries to Recipe Viewer without problem. Used with loops to shop
                If Shop_Make.Checked = True Then
                    Shopping_List.Recipe_List.Items.Add("-------BREAKFAST-------")
                End If
                Dim file_line As String
                Dim slot As Integer
                Dim name As String
                Dim name_length As Integer
                file_line = brfs.ReadLine
                file_line = brfs.ReadLine
                Do
                    Do
                        file_line = brfs.ReadLine
                        record_lines(cnt) = file_line
                        cnt = cnt + 1
                        name = Microsoft.VisualBasic.Left(file_line, 8)
                    Loop Until name = "This rec" Or file_line Is Nothing
                    'Array for scanning-----------------------------------
                    file_line = brfs.ReadLine
                    If record_lines(0) <> "" Then
                        name = record_lines(0)
                        name_length = name.Length
                        name = Microsoft.VisualBasic.Right(name, name_length - 8)
                        break_list.Items.Add(name)
                        If Shop_Make.Checked = True Then
                            Shopping_List.Recipe_List.Items.Add(name)
                        End If
                    Else
                        'End If part of overall code
                    End If
                    slot = 0
                    Do
                        record_lines(slot) = ""
                        slot = slot + 1
                    Loop Until (slot > 99)
                    cnt = 0
                Loop While file_line IsNot Nothing
                brfs.Close()
            End Using
            '----------------------------------------------------------------------------------------------------------
            '--------------------------------------SANDWICH--------------------------------------------------------
            cnt = 0
            ' Same record walk as the appetizer block, with names going into Sand_List.
            Using sa As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\SANDWICH.txt")
                'Only appetizer has no top line of
                'Line-=-=-=-=-=-=-=-=-=-=-=-=
                'Shop_Make carries to Recipe Viewer without problem. Used with loops to shop
                If Shop_Make.Checked = True Then
                    Shopping_List.Recipe_List.Items.Add("-------SANDWICH-------")
                End If
                Dim file_line As String
                Dim slot As Integer
                Dim name As String
                Dim name_length As Integer
                file_line = sa.ReadLine
                file_line = sa.ReadLine
                Do
                    Do
                        file_line = sa.ReadLine
                        record_lines(cnt) = file_line
                        cnt = cnt + 1
                        name = Microsoft.VisualBasic.Left(file_line, 8)
                    Loop Until name = "This rec" Or file_line Is Nothing
                    'Array for scanning-----------------------------------
                    file_line = sa.ReadLine
                    If record_lines(0) <> "" Then
                        name = record_lines(0)
                        name_length = name.Length
                        name = Microsoft.VisualBasic.Right(name, name_length - 8)
                        Sand_List.Items.Add(name)
                        If Shop_Make.Checked = True Then
                            Shopping_List.Recipe_List.Items.Add(name)
                        End If
                    Else
                        'End If part of overall code
                    End If
                    slot = 0
                    Do
                        record_lines(slot) = ""
                        slot = slot + 1
                    Loop Until (slot > 99)
                    cnt = 0
                Loop While file_line IsNot Nothing
                sa.Close()
            End Using

            '----------------------------------------------------------------------------------------------------------
            '--------------------------------------OTHER--------------------------------------------------------
            cnt = 0
            ' Same record walk as the appetizer block, with names going into other_list.
            Using another As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\OTHER.txt")
                'Only appetizer has no top line of
                'Line-=-=-=-=-=-=-=-=-=-=-=-=
                'Shop_Make carries to Recipe Viewer without problem. Used with loops to shop
                If Shop_Make.Checked = True Then
                    Shopping_List.Recipe_List.Items.Add("-------OTHER-------")
                End If
                Dim file_line As String
                Dim slot As Integer
                Dim name As String
                Dim name_length As Integer
                file_line = another.ReadLine
                file_line = another.ReadLine
                Do
                    Do
                        file_line = another.ReadLine
                        record_lines(cnt) = file_line
                        cnt = cnt + 1
                        name = Microsoft.VisualBasic.Left(file_line, 8)
                    Loop Until name = "This rec" Or file_line Is Nothing
                    'Array for scanning-----------------------------------
                    file_line = another.ReadLine
                    If record_lines(0) <> "" Then
                        name = record_lines(0)
                        name_length = name.Length
                        name = Microsoft.VisualBasic.Right(name, name_length - 8)
                        other_list.Items.Add(name)
                        If Shop_Make.Checked = True Then
                            Shopping_List.Recipe_List.Items.Add(name)
                        End If
                    Else
                        'End If part of overall code
                    End If
                    slot = 0
                    Do
                        record_lines(slot) = ""
                        slot = slot + 1
                    Loop Until (slot > 99)
                    cnt = 0
                Loop While file_line IsNot Nothing
                another.Close()
            End Using
            '-------------------------------------------------------------------------------------------
            '--------------------------------------SAUCE--------------------------------------------------------
            cnt = 0
            ' Same record walk as the appetizer block, with names going into Sauce_List.
            Using sauce As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\SAUCE.txt")
                'Only appetizer has no top line of
                'Line-=-=-=-=-=-=-=-=-=-=-=-=
                'Shop_Make carries to Recipe Viewer without problem. Used with loops to shop
                If Shop_Make.Checked = True Then
                    Shopping_List.Recipe_List.Items.Add("-------SAUCE-------")
                End If
                Dim file_line As String
                Dim slot As Integer
                Dim name As String
                Dim name_length As Integer
                file_line = sauce.ReadLine
                file_line = sauce.ReadLine
                Do
                    Do
                        file_line = sauce.ReadLine
                        record_lines(cnt) = file_line
                        cnt = cnt + 1
                        name = Microsoft.VisualBasic.Left(file_line, 8)
                    Loop Until name = "This rec" Or file_line Is Nothing
                    'Array for scanning-----------------------------------
                    file_line = sauce.ReadLine
                    If record_lines(0) <> "" Then
                        name = record_lines(0)
                        name_length = name.Length
                        name = Microsoft.VisualBasic.Right(name, name_length - 8)
                        Sauce_List.Items.Add(name)
                        If Shop_Make.Checked = True Then
                            Shopping_List.Recipe_List.Items.Add(name)
                        End If
                    Else
                        'End If part of overall code
                    End If
                    slot = 0
                    Do
                        record_lines(slot) = ""
                        slot = slot + 1
                    Loop Until (slot > 99)
                    cnt = 0
                Loop While file_line IsNot Nothing
                sauce.Close()
            End Using
            '-------------------------------------------------------------------------------------------
            '--------------------------------------SIDE--------------------------------------------------------
            cnt = 0
            ' Same record walk as the appetizer block, with names going into Side_List.
            Using side As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\SIDE.txt")
                'Only appetizer has no top line of
                'Line-=-=-=-=-=-=-=-=-=-=-=-=
                'Shop_Make carries to Recipe Viewer without problem. Used with loops to shop
                If Shop_Make.Checked = True Then
                    Shopping_List.Recipe_List.Items.Add("-------SIDE-------")
                End If
                Dim file_line As String
                Dim slot As Integer
                Dim name As String
                Dim name_length As Integer
                file_line = side.ReadLine
                file_line = side.ReadLine
                Do
                    Do
                        file_line = side.ReadLine
                        record_lines(cnt) = file_line
                        cnt = cnt + 1
                        name = Microsoft.VisualBasic.Left(file_line, 8)
                    Loop Until name = "This rec" Or file_line Is Nothing
                    'Array for scanning-----------------------------------
                    file_line = side.ReadLine
                    If record_lines(0) <> "" Then
                        name = record_lines(0)
                        name_length = name.Length
                        name = Microsoft.VisualBasic.Right(name, name_length - 8)
                        Side_List.Items.Add(name)
                        If Shop_Make.Checked = True Then
                            Shopping_List.Recipe_List.Items.Add(name)
                        End If
                    Else
                        'End If part of overall code
                    End If
                    slot = 0
                    Do
                        record_lines(slot) = ""
                        slot = slot + 1
                    Loop Until (slot > 99)
                    cnt = 0
                Loop While file_line IsNot Nothing
                side.Close()
            End Using
            '-------------------------------------------------------------------------------------------
        End If 'This is end off "B_Rdme" combined recipe fileread module
        ' With Shop_Make or FoodCoster checked, the form closes itself once the lists are read;
        ' with Shop_Make, after showing the filled Shopping_List. Both boxes are hidden, so they
        ' can only be checked from code. The count lines below still run.
        If Shop_Make.Checked = True Then
            Shopping_List.Show()
            Me.Close()
        Else
            If FoodCoster.Checked = True Then
                Me.Close()
            End If
        End If
        'Here we count list items
        App_cnt.Text = "Recipe Count: " + CStr(App_List.Items.Count)
        dessert_cnt.Text = "Recipe Count: " + CStr(Dess_List.Items.Count)
        drink_cnt.Text = "Recipe Count: " + CStr(Drink_List.Items.Count)
        ent_cnt.Text = "Recipe Count: " + CStr(Ent_List.Items.Count)
        break_cnt.Text = "Recipe Count: " + CStr(break_list.Items.Count)
        Sand_cnt.Text = "Recipe Count: " + CStr(Sand_List.Items.Count)
        Sauce_cnt.Text = "Recipe Count: " + CStr(Sauce_List.Items.Count)
        side_cnt.Text = "Recipe Count: " + CStr(Side_List.Items.Count)
        o__cnt.Text = "Recipe Count: " + CStr(other_list.Items.Count)
        crock_cnt.Text = "Recipe Count: " + CStr(CrockList.Items.Count)
        Dim number As Integer
        ' Total of all ten list counts, split over two statements. For example, 4 appetizers, 6
        ' desserts and nothing else gives 10.
        number = App_List.Items.Count + Dess_List.Items.Count + Drink_List.Items.Count + Ent_List.Items.Count + break_list.Items.Count + Sand_List.Items.Count + Sauce_List.Items.Count
        number = number + Side_List.Items.Count + other_list.Items.Count + CrockList.Items.Count
        ' Appends to the label's existing text, so after one load it reads "Overall Recipe Count:
        ' 10".
        ov_al_cnt.Text = ov_al_cnt.Text + " " + CStr(number)

        ' ACTIVE2 must read exactly "Sit Time:", with no trailing space, for the three buttons to
        ' be disabled.
        If Counter.ACTIVE2.Text = "Sit Time:" Then 'Net work is not active so take out the buttons that phone home
            Import_Recipe.Enabled = False
            Email_Recipe.Enabled = False
            Print.Enabled = False
        End If
        Exit Sub
' Any error in the load ends up here. Everything after the failing step is skipped, including the
' counts and the ACTIVE2 check.
Err_Section:
        MsgBox("An error # " + CStr(Err.Number) + " has occurred. this occurs during " + Err.Description)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Finds the double-clicked appetizer by walking APPETIZER.txt record by record, the same way
    ''' the load handler does. It shows the first record whose stripped name equals the list text,
    ''' along with its pictures. The list is sorted, so its order has nothing to do with file order;
    ''' only the text ties the two together.
    ''' </summary>
    Private Sub App_List_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles App_List.DoubleClick
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Dim fowl, c As Integer
        c = 0
        Dim file As String
        Dim kay As Boolean
        Dim record_lines() As String
        ' There are 1001 slots, as in the load handler's buffer. A longer record runs past the end,
        ' and this handler has no On Error trap.
        ReDim record_lines(1000)
        Dim kate As String
        kate = ""
        Dim line As String
        Dim name_length As Integer
        Dim name As String
        Dim picn(2) As String
        Dim z As Integer
        z = 0
        line = App_List.Text
        kay = False
        Using appet As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\APPETIZER.txt")
            file = appet.ReadLine
            file = appet.ReadLine
            Do
                Do
                    file = appet.ReadLine
                    record_lines(fowl) = file
                    fowl = fowl + 1
                    name = Microsoft.VisualBasic.Left(file, 8)
                Loop Until name = "This rec" Or file Is Nothing
                ' The two lines after "ATTACHED PICTURE:" are taken as the paths for picture 1 and
                ' picture 2, matching the layout of the template in SpecCode.
                For z = 0 To fowl - 1 Step 1
                    If record_lines(z) = "ATTACHED PICTURE:" Then
                        picn(0) = record_lines(z + 1)
                        picn(1) = record_lines(z + 2)
                    End If
                Next z
                file = appet.ReadLine 'This line goes after the recipe has been read in. Basically we overread the All else when we check that last statement.... with
                'the appet.readline

                If (record_lines(0) <> "") Then
                    name = record_lines(0)
                    name_length = name.Length
                    ' This strip must stay the same as the one in Recipe_View_Load, since the key
                    ' built here is compared with the text that the load put in the list.
                    name = Microsoft.VisualBasic.Right(name, name_length - 8)
                    ' This is an exact match on the name. If two records share a name, the first
                    ' one in the file is shown, because kay ends the outer loop.
                    If name = line Then
                        For c = 0 To fowl - 1 Step 1
                            ' The shown text runs from the record's first line through the "This
                            ' rec" marker line. The closing line read after the marker is not part
                            ' of it.
                            kate = kate + record_lines(c) + vbNewLine
                            ' RecipeName has to be set before Recipe.Text is assigned below. That
                            ' assignment fires Recipe_TextChanged, which copies RecipeName into
                            ' Entry_Name. It holds the whole first line of the record, including
                            ' the eight leading characters that the list name drops.
                            RecipeName = record_lines(0)
                        Next c
                        Recipe.Text = kate
                        kay = True
                        ' A line still holding the placeholder leaves the box on its current
                        ' image, which is the case Label2 warns about.
                        If (picn(0) <> "Double-click to set picture 1") Then
                            PictureBox1.ImageLocation = picn(0)
                        Else

                        End If
                        If (picn(1) <> "Double-click to set picture 2") Then
                            PictureBox2.ImageLocation = picn(1)
                        Else

                        End If
                    End If

                Else
                    'This can't be a place to GO TO a return end sub statement. If you do it closes the program on quit_if
                    'the entries do not end with *** and an ending summary. DO NOT CLOSE RETURN
                End If
                ' Clearing only the used part is enough, since fowl goes back to 0 and
                ' record_lines(0) is the first slot written for the next record.
                For c = 0 To 99 Step 1
                    record_lines(c) = ""
                Next c
                fowl = 0
                ReDim picn(2)
            Loop Until file Is Nothing Or kay = True
            appet.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Search_For is hidden and holds the category of the last tab entered. Breakfast, Other and
    ''' Crock Pot have no Enter handler, so entering them leaves the previous value.
    ''' </summary>
    Private Sub App_Tab_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles App_Tab.Enter
        Search_For.Text = "Appetizer"
    End Sub

    Private Sub Dess_Tab_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dess_Tab.Enter
        Search_For.Text = "Dessert"
    End Sub

    Private Sub Drink_Tab_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Drink_Tab.Enter
        Search_For.Text = "Drink"
    End Sub

    Private Sub Ent_Tab_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ent_Tab.Enter
        Search_For.Text = "Entree"
    End Sub

    Private Sub Sand_Tab_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sand_Tab.Enter
        Search_For.Text = "Sandwich"
    End Sub

    Private Sub Sauce_Tab_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sauce_Tab.Enter
        Search_For.Text = "Sauce"
    End Sub

    Private Sub Side_Tab_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Side_Tab.Enter
        Search_For.Text = "Side"
    End Sub

    ''' <summary>
    ''' Same lookup as App_List_DoubleClick, against SIDE.txt.
    ''' </summary>
    Private Sub Side_List_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Side_List.DoubleClick
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Dim fowl, c As Integer
        c = 0
        Dim file As String
        Dim kay As Boolean
        Dim record_lines() As String
        ReDim record_lines(1000)
        Dim kate As String
        kate = ""
        Dim line As String
        Dim name_length As Integer
        Dim name As String
        Dim picn(2) As String
        Dim z As Integer
        z = 0
        line = Side_List.Text
        kay = False
        Using appet As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\SIDE.txt")
            file = appet.ReadLine
            file = appet.ReadLine
            Do
                Do
                    file = appet.ReadLine
                    record_lines(fowl) = file
                    fowl = fowl + 1
                    name = Microsoft.VisualBasic.Left(file, 8)
                Loop Until name = "This rec" Or file Is Nothing
                For z = 0 To fowl - 1 Step 1
                    If record_lines(z) = "ATTACHED PICTURE:" Then
                        picn(0) = record_lines(z + 1)
                        picn(1) = record_lines(z + 2)
                    End If
                Next z
                file = appet.ReadLine 'This line goes after the recipe has been read in. Basically we overread the All else when we check that last statement.... with
                'the appet.readline

                If (record_lines(0) <> "") Then
                    name = record_lines(0)
                    name_length = name.Length
                    name = Microsoft.VisualBasic.Right(name, name_length - 8)
                    If name = line Then
                        For c = 0 To fowl - 1 Step 1
                            kate = kate + record_lines(c) + vbNewLine
                            RecipeName = record_lines(0)
                        Next c
                        Recipe.Text = kate
                        kay = True
                        If (picn(0) <> "Double-click to set picture 1") Then
                            PictureBox1.ImageLocation = picn(0)
                        Else

                        End If
                        If (picn(1) <> "Double-click to set picture 2") Then
                            PictureBox2.ImageLocation = picn(1)
                        Else

                        End If
                    End If

                Else
                    'This can't be a place to GO TO a return end sub statement. If you do it closes the program on quit_if
                    'the entries do not end with *** and an ending summary. DO NOT CLOSE RETURN
                End If
                For c = 0 To 99 Step 1
                    record_lines(c) = ""
                Next c
                fowl = 0
                ReDim picn(2)
            Loop Until file Is Nothing Or kay = True
            appet.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Same lookup as App_List_DoubleClick, against SAUCE.txt.
    ''' </summary>
    Private Sub Sauce_List_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sauce_List.DoubleClick
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Dim fowl, c As Integer
        c = 0
        Dim file As String
        Dim kay As Boolean
        Dim record_lines() As String
        ReDim record_lines(1000)
        Dim kate As String
        kate = ""
        Dim line As String
        Dim name_length As Integer
        Dim name As String
        Dim picn(2) As String
        Dim z As Integer
        z = 0
        line = Sauce_List.Text
        kay = False
        Using appet As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\SAUCE.txt")
            file = appet.ReadLine
            file = appet.ReadLine
            Do
                Do
                    file = appet.ReadLine
                    record_lines(fowl) = file
                    fowl = fowl + 1
                    name = Microsoft.VisualBasic.Left(file, 8)
                Loop Until name = "This rec" Or file Is Nothing
                For z = 0 To fowl - 1 Step 1
                    If record_lines(z) = "ATTACHED PICTURE:" Then
                        picn(0) = record_lines(z + 1)
                        picn(1) = record_lines(z + 2)
                    End If
                Next z
                file = appet.ReadLine 'This line goes after the recipe has been read in. Basically we overread the All else when we check that last statement.... with
                'the appet.readline

                If (record_lines(0) <> "") Then
                    name = record_lines(0)
                    name_length = name.Length
                    name = Microsoft.VisualBasic.Right(name, name_length - 8)
                    If name = line Then
                        For c = 0 To fowl - 1 Step 1
                            kate = kate + record_lines(c) + vbNewLine
                            RecipeName = record_lines(0)
                        Next c
                        Recipe.Text = kate
                        kay = True
                        If (picn(0) <> "Double-click to set picture 1") Then
                            PictureBox1.ImageLocation = picn(0)
                        Else

                        End If
                        If (picn(1) <> "Double-click to set picture 2") Then
                            PictureBox2.ImageLocation = picn(1)
                        Else

                        End If
                    End If

                Else
                    'This can't be a place to GO TO a return end sub statement. If you do it closes the program on quit_if
                    'the entries do not end with *** and an ending summary. DO NOT CLOSE RETURN
                End If
                For c = 0 To 99 Step 1
                    record_lines(c) = ""
                Next c
                fowl = 0
                ReDim picn(2)
            Loop Until file Is Nothing Or kay = True
            appet.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Same lookup as App_List_DoubleClick, against SANDWICH.txt.
    ''' </summary>
    Private Sub Sand_List_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sand_List.DoubleClick
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Dim fowl, c As Integer
        c = 0
        Dim file As String
        Dim kay As Boolean
        Dim record_lines() As String
        ReDim record_lines(1000)
        Dim kate As String
        kate = ""
        Dim line As String
        Dim name_length As Integer
        Dim name As String
        Dim picn(2) As String
        Dim z As Integer
        z = 0
        line = Sand_List.Text
        kay = False
        Using appet As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\SANDWICH.txt")
            file = appet.ReadLine
            file = appet.ReadLine
            Do
                Do
                    file = appet.ReadLine
                    record_lines(fowl) = file
                    fowl = fowl + 1
                    name = Microsoft.VisualBasic.Left(file, 8)
                Loop Until name = "This rec" Or file Is Nothing
                For z = 0 To fowl - 1 Step 1
                    If record_lines(z) = "ATTACHED PICTURE:" Then
                        picn(0) = record_lines(z + 1)
                        picn(1) = record_lines(z + 2)
                    End If
                Next z
                file = appet.ReadLine 'This line goes after the recipe has been read in. Basically we overread the All else when we check that last statement.... with
                'the appet.readline

                If (record_lines(0) <> "") Then
                    name = record_lines(0)
                    name_length = name.Length
                    name = Microsoft.VisualBasic.Right(name, name_length - 8)
                    If name = line Then
                        For c = 0 To fowl - 1 Step 1
                            kate = kate + record_lines(c) + vbNewLine
                            RecipeName = record_lines(0)
                        Next c
                        Recipe.Text = kate
                        kay = True
                        If (picn(0) <> "Double-click to set picture 1") Then
                            PictureBox1.ImageLocation = picn(0)
                        Else

                        End If
                        If (picn(1) <> "Double-click to set picture 2") Then
                            PictureBox2.ImageLocation = picn(1)
                        Else

                        End If
                    End If

                Else
                    'This can't be a place to GO TO a return end sub statement. If you do it closes the program on quit_if
                    'the entries do not end with *** and an ending summary. DO NOT CLOSE RETURN
                End If
                For c = 0 To 99 Step 1
                    record_lines(c) = ""
                Next c
                fowl = 0
                ReDim picn(2)
            Loop Until file Is Nothing Or kay = True
            appet.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Same lookup as App_List_DoubleClick, against ENTREE.txt.
    ''' </summary>
    Private Sub Ent_List_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ent_List.DoubleClick
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Dim fowl, c As Integer
        c = 0
        Dim file As String
        Dim kay As Boolean
        Dim record_lines() As String
        ReDim record_lines(1000)
        Dim kate As String
        kate = ""
        Dim line As String
        Dim name_length As Integer
        Dim name As String
        Dim picn(2) As String
        Dim z As Integer
        z = 0
        line = Ent_List.Text
        kay = False
        Using appet As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\ENTREE.txt")
            file = appet.ReadLine
            file = appet.ReadLine
            Do
                Do
                    file = appet.ReadLine
                    record_lines(fowl) = file
                    fowl = fowl + 1
                    name = Microsoft.VisualBasic.Left(file, 8)
                Loop Until name = "This rec" Or file Is Nothing
                For z = 0 To fowl - 1 Step 1
                    If record_lines(z) = "ATTACHED PICTURE:" Then
                        picn(0) = record_lines(z + 1)
                        picn(1) = record_lines(z + 2)
                    End If
                Next z
                file = appet.ReadLine 'This line goes after the recipe has been read in. Basically we overread the All else when we check that last statement.... with
                'the appet.readline

                If (record_lines(0) <> "") Then
                    name = record_lines(0)
                    name_length = name.Length
                    name = Microsoft.VisualBasic.Right(name, name_length - 8)
                    If name = line Then
                        For c = 0 To fowl - 1 Step 1
                            kate = kate + record_lines(c) + vbNewLine
                            RecipeName = record_lines(0)
                        Next c
                        Recipe.Text = kate
                        kay = True
                        If (picn(0) <> "Double-click to set picture 1") Then
                            PictureBox1.ImageLocation = picn(0)
                        Else

                        End If
                        If (picn(1) <> "Double-click to set picture 2") Then
                            PictureBox2.ImageLocation = picn(1)
                        Else

                        End If
                    End If

                Else
                    'This can't be a place to GO TO a return end sub statement. If you do it closes the program on quit_if
                    'the entries do not end with *** and an ending summary. DO NOT CLOSE RETURN
                End If
                For c = 0 To 99 Step 1
                    record_lines(c) = ""
                Next c
                fowl = 0
                ReDim picn(2)
            Loop Until file Is Nothing Or kay = True
            appet.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Same lookup as App_List_DoubleClick, against DRINK.txt.
    ''' </summary>
    Private Sub Drink_List_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Drink_List.DoubleClick
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Dim fowl, c As Integer
        c = 0
        Dim file As String
        Dim kay As Boolean
        Dim record_lines() As String
        ReDim record_lines(1000)
        Dim kate As String
        kate = ""
        Dim line As String
        Dim name_length As Integer
        Dim name As String
        Dim picn(2) As String
        Dim z As Integer
        z = 0
        line = Drink_List.Text
        kay = False
        Using appet As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\DRINK.txt")
            file = appet.ReadLine
            file = appet.ReadLine
            Do
                Do
                    file = appet.ReadLine
                    record_lines(fowl) = file
                    fowl = fowl + 1
                    name = Microsoft.VisualBasic.Left(file, 8)
                Loop Until name = "This rec" Or file Is Nothing
                For z = 0 To fowl - 1 Step 1
                    If record_lines(z) = "ATTACHED PICTURE:" Then
                        picn(0) = record_lines(z + 1)
                        picn(1) = record_lines(z + 2)
                    End If
                Next z
                file = appet.ReadLine 'This line goes after the recipe has been read in. Basically we overread the All else when we check that last statement.... with
                'the appet.readline

                If (record_lines(0) <> "") Then
                    name = record_lines(0)
                    name_length = name.Length
                    name = Microsoft.VisualBasic.Right(name, name_length - 8)
                    If name = line Then
                        For c = 0 To fowl - 1 Step 1
                            kate = kate + record_lines(c) + vbNewLine
                            RecipeName = record_lines(0)
                        Next c
                        Recipe.Text = kate
                        kay = True
                        If (picn(0) <> "Double-click to set picture 1") Then
                            PictureBox1.ImageLocation = picn(0)
                        Else

                        End If
                        If (picn(1) <> "Double-click to set picture 2") Then
                            PictureBox2.ImageLocation = picn(1)
                        Else

                        End If
                    End If

                Else
                    'This can't be a place to GO TO a return end sub statement. If you do it closes the program on quit_if
                    'the entries do not end with *** and an ending summary. DO NOT CLOSE RETURN
                End If
                For c = 0 To 99 Step 1
                    record_lines(c) = ""
                Next c
                fowl = 0
                ReDim picn(2)
            Loop Until file Is Nothing Or kay = True
            appet.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Same lookup as App_List_DoubleClick, against DESSERT.txt.
    ''' </summary>
    Private Sub Dess_List_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dess_List.DoubleClick
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Dim fowl, c As Integer
        c = 0
        Dim file As String
        Dim kay As Boolean
        Dim record_lines() As String
        ReDim record_lines(1000)
        Dim kate As String
        kate = ""
        Dim line As String
        Dim name_length As Integer
        Dim name As String
        Dim picn(2) As String
        Dim z As Integer
        z = 0
        line = Dess_List.Text
        kay = False
        Using appet As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\DESSERT.txt")
            file = appet.ReadLine
            file = appet.ReadLine
            Do
                Do
                    file = appet.ReadLine
                    record_lines(fowl) = file
                    fowl = fowl + 1
                    name = Microsoft.VisualBasic.Left(file, 8)
                Loop Until name = "This rec" Or file Is Nothing
                For z = 0 To fowl - 1 Step 1
                    If record_lines(z) = "ATTACHED PICTURE:" Then
                        picn(0) = record_lines(z + 1)
                        picn(1) = record_lines(z + 2)
                    End If
                Next z
                file = appet.ReadLine 'This line goes after the recipe has been read in. Basically we overread the All else when we check that last statement.... with
                'the appet.readline

                If (record_lines(0) <> "") Then
                    name = record_lines(0)
                    name_length = name.Length
                    name = Microsoft.VisualBasic.Right(name, name_length - 8)
                    If name = line Then
                        For c = 0 To fowl - 1 Step 1
                            kate = kate + record_lines(c) + vbNewLine
                            RecipeName = record_lines(0)
                        Next c
                        Recipe.Text = kate
                        kay = True
                        If (picn(0) <> "Double-click to set picture 1") Then
                            PictureBox1.ImageLocation = picn(0)
                        Else

                        End If
                        If (picn(1) <> "Double-click to set picture 2") Then
                            PictureBox2.ImageLocation = picn(1)
                        Else

                        End If
                    End If

                Else
                    'This can't be a place to GO TO a return end sub statement. If you do it closes the program on quit_if
                    'the entries do not end with *** and an ending summary. DO NOT CLOSE RETURN
                End If
                For c = 0 To 99 Step 1
                    record_lines(c) = ""
                Next c
                fowl = 0
                ReDim picn(2)
            Loop Until file Is Nothing Or kay = True
            appet.Close()
        End Using
    End Sub

    Private Sub Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print.Click
        On Error GoTo Err_trap

        ' Overwrites Temp_Cook.txt each time with the recipe as shown in the box, including any
        ' edits typed into it.
        Dim sent As New StreamWriter(My.Application.Info.DirectoryPath + "\Recipes\Temp_Cook.txt")
        sent.WriteLine(Recipe.Text)
        sent.Flush()
        sent.Close()
        ' Opens the file with the program Windows associates with .txt, and the printing is done
        ' from there.
        Process.Start(My.Application.Info.DirectoryPath + "\Recipes\Temp_Cook.txt")
        Exit Sub
Err_trap:
        MsgBox("An error #" + CStr(Err.Number) + " has occurred. This means : " + Err.Description + ". This probably has to do with : (Unknown)")
    End Sub

    ''' <summary>
    ''' Fires on every change to Recipe, including typing, and puts the last loaded title back into
    ''' Entry_Name.
    ''' </summary>
    Private Sub Recipe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Recipe.TextChanged
        Entry_Name.Text = RecipeName
    End Sub

    Private Sub Customform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Customform.Click
        If Counter.ACTIVE2.Text <> "Sit Time: " Then
            If Recipe.Text <> "" Then
                MsgBox("Please use the copy and paste method to insert your text into the new Wordpad document for now.")
                ' Nothing is passed to Wordpad, so the text has to be pasted in by hand, as the
                ' message says.
                Process.Start("wordpad")
            Else
                MsgBox("A recipe must be active. Please double click a recipe from the above categories to display it. Then use a custom format for your printing needs.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as App_List_DoubleClick, against BREAKFAST.txt.
    ''' </summary>
    Private Sub break_list_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles break_list.DoubleClick
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Dim fowl, c As Integer
        c = 0
        Dim file As String
        Dim kay As Boolean
        Dim record_lines() As String
        ReDim record_lines(1000)
        Dim kate As String
        kate = ""
        Dim line As String
        Dim name_length As Integer
        Dim name As String
        Dim picn(2) As String
        Dim z As Integer
        z = 0
        line = break_list.Text
        kay = False
        Using appet As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\BREAKFAST.txt")
            file = appet.ReadLine
            file = appet.ReadLine
            Do
                Do
                    file = appet.ReadLine
                    record_lines(fowl) = file
                    fowl = fowl + 1
                    name = Microsoft.VisualBasic.Left(file, 8)
                Loop Until name = "This rec" Or file Is Nothing
                For z = 0 To fowl - 1 Step 1
                    If record_lines(z) = "ATTACHED PICTURE:" Then
                        picn(0) = record_lines(z + 1)
                        picn(1) = record_lines(z + 2)
                    End If
                Next z
                file = appet.ReadLine 'This line goes after the recipe has been read in. Basically we overread the All else when we check that last statement.... with
                'the appet.readline

                If (record_lines(0) <> "") Then
                    name = record_lines(0)
                    name_length = name.Length
                    name = Microsoft.VisualBasic.Right(name, name_length - 8)
                    If name = line Then
                        For c = 0 To fowl - 1 Step 1
                            kate = kate + record_lines(c) + vbNewLine
                            RecipeName = record_lines(0)
                        Next c
                        Recipe.Text = kate
                        kay = True
                        If (picn(0) <> "Double-click to set picture 1") Then
                            PictureBox1.ImageLocation = picn(0)
                        Else

                        End If
                        If (picn(1) <> "Double-click to set picture 2") Then
                            PictureBox2.ImageLocation = picn(1)
                        Else

                        End If
                    End If

                Else
                    'This can't be a place to GO TO a return end sub statement. If you do it closes the program on quit_if
                    'the entries do not end with *** and an ending summary. DO NOT CLOSE RETURN
                End If
                For c = 0 To 99 Step 1
                    record_lines(c) = ""
                Next c
                fowl = 0
                ReDim picn(2)
            Loop Until file Is Nothing Or kay = True
            appet.Close()
        End Using
    End Sub
    '------------------------------OTHER SECTION-----------------------------------------------------------
    Private Sub other_list_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles other_list.DoubleClick
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Dim fowl, c As Integer
        ' Same lookup as App_List_DoubleClick, against OTHER.txt.
        c = 0
        Dim file As String
        Dim kay As Boolean
        Dim record_lines() As String
        ReDim record_lines(1000)
        Dim kate As String
        kate = ""
        Dim line As String
        Dim name_length As Integer
        Dim name As String
        Dim picn(2) As String
        Dim z As Integer
        z = 0
        line = other_list.Text
        kay = False
        Using appet As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\OTHER.txt")
            file = appet.ReadLine
            file = appet.ReadLine
            Do
                Do
                    file = appet.ReadLine
                    record_lines(fowl) = file
                    fowl = fowl + 1
                    name = Microsoft.VisualBasic.Left(file, 8)
                Loop Until name = "This rec" Or file Is Nothing
                For z = 0 To fowl - 1 Step 1
                    If record_lines(z) = "ATTACHED PICTURE:" Then
                        picn(0) = record_lines(z + 1)
                        picn(1) = record_lines(z + 2)
                    End If
                Next z
                file = appet.ReadLine 'This line goes after the recipe has been read in. Basically we overread the All else when we check that last statement.... with
                'the appet.readline

                If (record_lines(0) <> "") Then
                    name = record_lines(0)
                    name_length = name.Length
                    name = Microsoft.VisualBasic.Right(name, name_length - 8)
                    If name = line Then
                        For c = 0 To fowl - 1 Step 1
                            kate = kate + record_lines(c) + vbNewLine
                            RecipeName = record_lines(0)
                        Next c
                        Recipe.Text = kate
                        kay = True
                        If (picn(0) <> "Double-click to set picture 1") Then
                            PictureBox1.ImageLocation = picn(0)
                        Else

                        End If
                        If (picn(1) <> "Double-click to set picture 2") Then
                            PictureBox2.ImageLocation = picn(1)
                        Else

                        End If
                    End If

                Else
                    'This can't be a place to GO TO a return end sub statement. If you do it closes the program on quit_if
                    'the entries do not end with *** and an ending summary. DO NOT CLOSE RETURN
                End If
                For c = 0 To 99 Step 1
                    record_lines(c) = ""
                Next c
                fowl = 0
                ReDim picn(2)
            Loop Until file Is Nothing Or kay = True
            appet.Close()
        End Using
    End Sub

    Private Sub other_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles other_list.SelectedIndexChanged

    End Sub

    Private Sub Gen_Book_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gen_Book.Click
        MsgBox("Not yet implemeneted")
    End Sub

    Private Sub Import_Recipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Import_Recipe.Click
        'This button Imports your recipe to the converter
        On Error GoTo local_err
        If Recipe.Text <> "" Then
            ' Overwrites ImportMediary.txt on every import.
            Dim porter As New StreamWriter(My.Application.Info.DirectoryPath + "\ImportMediary.txt")
            porter.WriteLine(Recipe.Text)
            porter.Flush()
            porter.Close()
            ' Lets pending window messages run before the converter is filled.
            My.Application.DoEvents()
            Call Import2Converter(My.Application.Info.DirectoryPath + "\ImportMediary.txt")
            'All of that basically puts the contents of Recipe.Text into the ImportMediary.txt file for conversion. The call to the recipe converter function imports the file as necessary.
        Else
            MsgBox("A recipe must be selected before this step can be completed. Please choose a recipe by double-clicking it from the top list.", vbInformation, "Missing recipe contents,...")
        End If
        Exit Sub
local_err:
        MsgBox("An error has occurred. Error # " + CStr(Err.Number) + ". This means " + Err.Description)
    End Sub

    ''' <summary>
    ''' Builds the converter's ingredient lists from the recipe file written by Import_Recipe_Click.
    ''' The first line is the title. Ingredients start at the 13th line of the file and run up to
    ''' the next dashed separator line, and each should read amount, measurement, then two words of
    ''' item name.
    ''' </summary>
    Private Function Import2Converter(ByVal Filename As String)
        On Error GoTo local_err
        Dim import_file As New StreamReader(Filename) 'This is the file location that is passed to the function under the import recipe button code segment
        Dim x, grow As Integer
        Dim temp(1000)
        Dim c As Integer = 0
        Dim title As String
        Dim file_line As String
        Dim dist As Integer = 12
        Dim ingredient_lines(100)
        Dim directions(500)
        Dim item As Integer = 0
        Dim goal As Integer = 0
        Dim dsm(3)
        Dim c_tr As String = "variables declared"
        ' The title line is held apart, so temp(0) is the second line of the file and temp(11) the
        ' 13th.
        title = import_file.ReadLine
        ' Reads to end of file and stores the final Nothing too. A file over 1001 lines runs past
        ' temp and goes to local_err.
        Do
            file_line = import_file.ReadLine
            temp(c) = file_line
            c = c + 1
        Loop Until file_line Is Nothing '---------------------------------Temp in numbers 0-(Lineby#-1)
        '----------------------------------------------------------------2/27/2013----------------------------
        c_tr = "message defined"
        dsm(0) = 12
        ' The body runs before the test, so temp(11) is always taken. After that each next line is
        ' taken until the one checked is the separator, which is not stored. If no separator
        ' follows, the loop runs off the end of temp or ingredient_lines and the error goes to
        ' local_err.
        Do
            ingredient_lines(item) = temp(dist - 1)
            item = item + 1
            dist = dist + 1
        Loop While temp(dist - 1) <> "--------------------------------------------"
        ' dist now points one past the separator, so temp(dist) is the first line after it.
        dsm(1) = dist
        ' Collects the lines after the separator. This time the next separator line is stored too,
        ' when the loop stops on it.
        Do
            directions(goal) = temp(dist)
            goal = goal + 1
            dist = dist + 1
        Loop While temp(dist - 1) <> "--------------------------------------------"
        c_tr = "Ingredients and Directions Filled,figuring array spots, ..."

        ' x is the number of ingredient lines. For example, a separator at temp(15) stores
        ' temp(11) to temp(14), leaves dsm(1) at 16, and makes x 16 - 12 = 4.
        x = dsm(1) - dsm(0)
        For grow = 0 To x - 1 Step 1
            c_tr = "Splitting " & ingredient_lines(grow) & " by spaces."
            ' Each ingredient line is sent on its own, and "INGRED" selects the ingredient split
            ' in SplitNSend.
            Call SplitNSend(ingredient_lines(grow), x - 1, "INGRED")
            c_tr = "Done Splitting String = " & ingredient_lines(grow)
        Next grow
        import_file.Close()
        MsgBox("Please remember to set your yield at the top of the conversion form.", vbOKOnly, "Chef's Dream")
        Exit Function
local_err:
        If import_file IsNot Nothing Then import_file.Close()
        ' c_tr names the last stage reached, which narrows down where the error came from.
        MsgBox("An error occurred in the Import 2 converter Function. Error # " + CStr(Err.Number) + ". This means " + Err.Description + ". The Error Tracker states " + c_tr + ". Array Indices are (d=" + CStr(grow) + "; b=" + CStr(x))
        Exit Function
    End Function

    ''' <summary>
    ''' Splits one ingredient line into amount, measurement and item and adds them to the matching
    ''' Converter lists, then sets the dish title and shows Converter. Only MOVE = "INGRED" does any
    ''' splitting.
    ''' </summary>
    Private Function SplitNSend(ByVal ObjectString As String, ByVal LengthofArray As String, ByVal MOVE As String)
        On Error GoTo local_err
        Dim entry As String
        Dim busted_1(500) As String
        ' The split is on single spaces only. Two spaces in a row make an empty word and push the
        ' later words along by one slot.
        busted_1 = ObjectString.Split(" "c)
        Select Case MOVE
            Case "INGRED"
                ' The item name is built before anything is added. A line with fewer than four
                ' words fails right here, so none of Item, Amount or Measurement gets an entry and
                ' the three lists stay in step. For example, "2 cups brown sugar" adds "brown
                ' sugar", "2" and "cups", "1 cup flour" adds nothing, and any words past the
                ' fourth are dropped.
                entry = busted_1(2) + " " + busted_1(3)
                Converter.Item.Items.Add(entry)
                entry = busted_1(0)
                Converter.Amount.Items.Add(entry)
                entry = busted_1(1)
                Converter.Measurement.Items.Add(entry)
        End Select
        ' Entry_Name holds the whole first line of the shown record, prefix included, or its
        ' starting caption if no recipe was opened. Show runs once for every ingredient line.
        Converter.dishtitle_text.Text = Entry_Name.Text
        Converter.Show()
        Exit Function
' Errors end here with a message naming the line, and the import goes on with the next line.
local_err:
        Dim E As Integer
        E = Err.Number
        MsgBox("An error occurred in the Split N Send Function. Error # " + CStr(E) + ". This means " + Err.Description + ". The line ''" + ObjectString + "'' was not added to the converter.")
        Exit Function
    End Function

    Private Sub Edit_recipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_recipe.Click
        Dim filename As String
        ' The file name comes from the selected tab's Text, which matches the category file names
        ' ignoring case (Appetizer gives APPETIZER.txt, Crock Pot gives CROCK POT.txt). Changing a
        ' tab's Text breaks this and File_Analysis.
        filename = My.Application.Info.DirectoryPath + "\Recipes\" + Recipe_Set.SelectedTab.Text + ".txt"
        MsgBox("Please navigate to your recipe in the dish type file, (Appetizer, Entree, etc), and make the required changes. Then save the file.")
        ' Opens the whole category file in the program Windows associates with .txt. Changes only
        ' show in the lists after the form is loaded again.
        Process.Start(filename)
    End Sub

    Private Sub show_recipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles show_recipe.Click
        MsgBox("Full Recipe Text : " + vbNewLine + Recipe.Text + vbNewLine + "END!!!!!", vbInformation, "Full Recipe Text")
    End Sub

    ''' <summary>
    ''' Same lookup as App_List_DoubleClick, against the crock pot file.
    ''' </summary>
    Private Sub CrockList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrockList.DoubleClick
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Dim fowl, c As Integer
        c = 0
        Dim file As String
        Dim kay As Boolean
        Dim record_lines() As String
        ReDim record_lines(1000)
        Dim kate As String
        kate = ""
        Dim line As String
        Dim name_length As Integer
        Dim name As String
        Dim picn(2) As String
        Dim z As Integer
        z = 0
        line = CrockList.Text
        kay = False
        ' Windows file names ignore case, so "Crock Pot.txt" opens the same file the load handler
        ' created as "CROCK POT.txt".
        Using appet As New StreamReader(My.Application.Info.DirectoryPath + "\Recipes\" + "Crock Pot.txt")
            file = appet.ReadLine
            file = appet.ReadLine
            Do
                Do
                    file = appet.ReadLine
                    record_lines(fowl) = file
                    fowl = fowl + 1
                    name = Microsoft.VisualBasic.Left(file, 8)
                Loop Until name = "This rec" Or file Is Nothing
                For z = 0 To fowl - 1 Step 1
                    If record_lines(z) = "ATTACHED PICTURE:" Then
                        picn(0) = record_lines(z + 1)
                        picn(1) = record_lines(z + 2)
                    End If
                Next z
                file = appet.ReadLine 'This line goes after the recipe has been read in. Basically we overread the All else when we check that last statement.... with
                'the appet.readline

                If (record_lines(0) <> "") Then
                    name = record_lines(0)
                    name_length = name.Length
                    name = Microsoft.VisualBasic.Right(name, name_length - 8)
                    If name = line Then
                        For c = 0 To fowl - 1 Step 1
                            kate = kate + record_lines(c) + vbNewLine
                            RecipeName = record_lines(0)
                        Next c
                        Recipe.Text = kate
                        kay = True
                        If (picn(0) <> "Double-click to set picture 1") Then
                            PictureBox1.ImageLocation = picn(0)
                        Else

                        End If
                        If (picn(1) <> "Double-click to set picture 2") Then
                            PictureBox2.ImageLocation = picn(1)
                        Else

                        End If
                    End If

                Else
                    'This can't be a place to GO TO a return end sub statement. If you do it closes the program on quit_if
                    'the entries do not end with *** and an ending summary. DO NOT CLOSE RETURN
                End If
                For c = 0 To 99 Step 1
                    record_lines(c) = ""
                Next c
                fowl = 0
                ReDim picn(2)
            Loop Until file Is Nothing Or kay = True
            appet.Close()
        End Using
    End Sub

    ''' <summary>
    ''' ref_form is set before Show, so the value is already in place when Emailer opens.
    ''' </summary>
    Private Sub Email_Recipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Email_Recipe.Click
        Emailer.ref_form.Text = "Recipe Viewer"
        My.Application.DoEvents()
        Emailer.Show()
    End Sub

    Private Sub File_Analysis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles File_Analysis.Click
        Dim file_location As String
        file_location = My.Application.Info.DirectoryPath + "\Recipes\" + Recipe_Set.SelectedTab.Text + ".txt"
        Dim file_array(35000) As String
        Dim num As Integer
        Dim file_string, checks As String
        Dim record As StreamReader = New StreamReader(file_location)
        ' Starting at 1 makes the index equal the file's line number, so file_array(1) is the
        ' booklet title and file_array(2) the dashed line under it.
        num = 1
        On Error GoTo local_err
        Do
            checks = record.ReadLine()
            ' The button caption doubles as a line counter, and DoEvents lets it repaint during a
            ' long read. The caption is not set back afterwards.
            File_Analysis.Text = CStr(num)
            ' There is room for 35000 lines; a longer file goes to local_err.
            file_array(num) = checks
            My.Application.DoEvents()
            num = num + 1
            ' Keeps the last line read, and its number, in Err_Track.
            Err_Track = "Tracked information : Line # " + CStr(num) + "; String Value : " + checks
        Loop Until checks Is Nothing
        record.Close()
        Dim choiced, which_line As String
        Do
            ' No ends the inspection before a line is asked for.
            choiced = MsgBox("Would you like to inspect a specific line?", MsgBoxStyle.YesNo, "Inspect Array")
            If choiced = vbNo Then Exit Do
            which_line = InputBox("Please enter the line you would like to see.", "Line specification")
            ' A non-numeric or out-of-range entry makes the lookup fail and jumps to local_err,
            ' which ends the inspection. A number past the end of the file shows an empty value.
            MsgBox("Array Entry # " + which_line + " reads as ''" + file_array(CInt(which_line)) + "'' ...looping...")
        Loop Until choiced = vbNo
        Exit Sub
local_err:
        record.Close()
        MsgBox("An error # " + CStr(Err.Number) + " has occurred. This means " + Err.Description)
        Exit Sub
    End Sub

    ''' <summary>
    ''' The SpecCode template is the block the double-click handlers look for: a dashed line,
    ''' "ATTACHED PICTURE:", then the picture 1 and picture 2 lines. Those two lines stay as
    ''' placeholders until they are replaced by paths.
    ''' </summary>
    Private Sub PicNFO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicNFO.Click
        MsgBox("If you have been using a version prior to release 2.9.0.0., the inclusion of pictures was not available. In order to include pictures in your file, you need to add a specific set of lines to each of your recipe. The code will appear after you click this ''OK'' button. Please copy the set of lines and paste them into each recipe above the line" + vbNewLine + vbNewLine + "--------------------------------------------" + vbNewLine + "This recipe was saved on ..." + vbNewLine + "--------------------------------------------" + vbNewLine + vbNewLine + "Once this step is completed, alter the line reading ''Double-click to set picture X'' to the path of the picture you are wanting to use.")
        ' SpecCode starts hidden; showing it lets the user copy the template.
        SpecCode.Visible = True
    End Sub
End Class
