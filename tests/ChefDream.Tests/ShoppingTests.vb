Imports System.IO

''' <summary>
''' Jobs 25 to 30: the Shopping List, as Counter opens it, with its Custom List and Email List
''' Manager.
''' </summary>
Public Class ShoppingTests
    Inherits FormTest

    ''' <summary>
    ''' Writes recipes into two categories (the viewer makes the other files first and stays open),
    ''' clicks Shopping List on Counter twice, ticks Zesty Dip and Pot Roast and scans them.
    ''' </summary>
    Private Shared Sub ScanTwoDishes()
        ' The viewer's load makes the category files that the scan reads. The viewer is left open,
        ' and the first test checks that.
        Open(Recipe_View)
        WriteCategory("APPETIZER.txt", Record("Bean Salsa", "Double-click to set picture 1", "1 can black beans"),
                      Record("Zesty Dip", "Double-click to set picture 1", "2 cups sour cream", "1 tbsp dried chives"))
        WriteCategory("CROCK POT.txt", Record("Pot Roast", "Double-click to set picture 1", "3 lbs beef chuck"))
        OpenCounter()
        ' Shopping is clicked twice, yet the dish list must still hold each entry once, as the
        ' Unique check shows.
        Click(Counter.Shopping)
        Click(Counter.Shopping)
        Dim dishes As CheckedListBox = Shopping_List.Recipe_List
        ' IndexOf finds each dish among the header rows, so the ticks land on the named dishes.
        dishes.SetItemChecked(dishes.Items.IndexOf("Zesty Dip"), True)
        dishes.SetItemChecked(dishes.Items.IndexOf("Pot Roast"), True)
        Click(Shopping_List.Dish_Scan)
    End Sub

    <Test>
    Public Sub Shopping_list_scans_the_ticked_dishes_ingredients()
        ScanTwoDishes()
        Assert.That(IsOpen("Shopping_List"))
        ' Each category gets a dashed header row, in the same category order the viewer uses,
        ' followed by its dishes. An empty category shows its header alone.
        Assert.That(Items(Shopping_List.Recipe_List).Take(5), [Is].EqualTo({"-------APPETIZERS-------", "Bean Salsa", "Zesty Dip", "-------DESSERTS-------", "-------CROCK POT-------"}))
        Assert.That(Items(Shopping_List.Recipe_List).Last(), [Is].EqualTo("-------SIDE-------"))
        Assert.That(Items(Shopping_List.Recipe_List), [Is].Unique)
        Assert.That(IsOpen("Recipe_View") AndAlso Not Recipe_View.Shop_Make.Checked)
        ' Separator rows are filtered out. Each ticked dish adds a title line followed by its
        ' ingredient lines as written in its file.
        Assert.That(Items(Shopping_List.Ingred_list).Where(Function(i) Not i.StartsWith("-----")),
                    [Is].EqualTo({"Ingredient List for : Zesty Dip", "2 cups sour cream", "1 tbsp dried chives", "Ingredient List for : Pot Roast", "3 lbs beef chuck"}))
        ' A ticked header is no dish in its file: the scan says it stopped.
        Shopping_List.Recipe_List.SetItemChecked(0, True)
        Answer("OK")
        Click(Shopping_List.Dish_Scan)
        Assert.That(LastSeen(), Does.StartWith("Error Occurred: An error # 91 has occurred."))
    End Sub

    <Test>
    Public Sub Clear_list_empties_the_ingredients()
        ScanTwoDishes()
        ' ClearList removes every row, including titles and separators.
        Click(Shopping_List.ClearList)
        Assert.That(Shopping_List.Ingred_list.Items, [Is].Empty)
    End Sub

    <Test>
    Public Sub Export_list_writes_one_item_a_line()
        ScanTwoDishes()
        ' "No" declines opening the exported file, so only the file is checked: one line per list
        ' row, in order.
        Answer("No")
        Click(Shopping_List.Export_List)
        Assert.That(LastSeen(), Does.StartWith("Export Complete... Open?"))
        Assert.That(File.ReadAllLines(Path.Combine(ExportsDir, "Shopping List.txt")), [Is].EqualTo(Items(Shopping_List.Ingred_list)))
    End Sub

    <Test>
    Public Sub Email_list_opens_the_emailer_with_the_list()
        ScanTwoDishes()
        Click(Shopping_List.email2Phone)
        Assert.That(IsOpen("Emailer"))
        Assert.That(Emailer.ref_form.Text, [Is].EqualTo("Shopping List Manager"))
        ' The body is every row joined with CRLF, with a CRLF after the last row.
        Assert.That(Emailer.Email_Body.Text, [Is].EqualTo(String.Join(vbCrLf, Items(Shopping_List.Ingred_list)) & vbCrLf))
    End Sub

    <Test>
    Public Sub Custom_list_adds_edits_exports_imports_and_emails()
        Open(Shopping_List)
        Click(Shopping_List.show_Custom_list)
        ' The two replies are the names for the two Add_Item prompts, in order.
        Answer("eggs", "milk")
        Click(Custom_List.Add_Item)
        Click(Custom_List.Add_Item)
        Custom_List.ItemList.SelectedIndex = 1
        ' Yes confirms the edit, and the next reply replaces the selected second item in place.
        Answer("Yes", "oat milk")
        Raise(Custom_List.ItemList, "DoubleClick")
        Assert.That(Items(Custom_List.ItemList), [Is].EqualTo({"eggs", "oat milk"}))
        ' With only a Yes queued, a second double-click must leave both items unchanged.
        Answer("Yes")
        Raise(Custom_List.ItemList, "DoubleClick")
        Assert.That(Items(Custom_List.ItemList), [Is].EqualTo({"eggs", "oat milk"}))
        Answer("OK", "OK")
        ' Two exports write files numbered 1 and 2, each with the same items. The second message
        ' names the second file.
        Click(Custom_List.Export2File)
        Click(Custom_List.Export2File)
        Assert.That(LastSeen(), Does.EndWith("Custom shopping list - 2.slf"))
        For Each number As String In {"1", "2"}
            Assert.That(File.ReadAllLines(Path.Combine(ExportsDir, "Custom shopping list - " & number & ".slf")), [Is].EqualTo({"eggs", "oat milk"}))
        Next
        Dim saved As String = Path.Combine(ExportsDir, "saved.slf")
        ' The saved file holds a blank line, which import must skip while appending the rest after
        ' the current items.
        File.WriteAllLines(saved, {"flour", "", "sugar"})
        Answer(saved)
        Click(Custom_List.ImportfromFile)
        Assert.That(Items(Custom_List.ItemList), [Is].EqualTo({"eggs", "oat milk", "flour", "sugar"}))
        Click(Custom_List.SendEmail)
        Assert.That(Emailer.ref_form.Text, [Is].EqualTo("Custom Shopping List"))
        Assert.That(Emailer.Email_Body.Text, [Is].EqualTo("eggs" & vbCrLf & "oat milk" & vbCrLf & "flour" & vbCrLf & "sugar" & vbCrLf))
    End Sub

    <Test>
    Public Sub Email_list_manager_saves_reloads_and_edits_contacts()
        Open(Shopping_List)
        Click(Shopping_List.Setup_Email)
        Email_List.PersonName.Text = "Ann"
        Answer("OK")
        ' The first Add_Person has a name but no address, so it is turned away with a message.
        Click(Email_List.Add_Person)
        Assert.That(LastSeen(), Does.StartWith("Missing Information!"))
        Email_List.EmailAddy.Text = "ann@example.org"
        Click(Email_List.Add_Person)
        Email_List.PersonName.Text = "Bob"
        Email_List.EmailAddy.Text = "bob@example.org"
        Click(Email_List.Add_Person)
        Answer("OK")
        ' Saving, closing and reopening through Setup_Email shows the contacts are reloaded in
        ' order. Each is stored as "NAME: ", the name, a semicolon and the address.
        Click(Email_List.Save_List)
        Email_List.Close()
        Click(Shopping_List.Setup_Email)
        Assert.That(Items(Email_List.Contact_List), [Is].EqualTo({"NAME: Ann;ann@example.org", "NAME: Bob;bob@example.org"}))
        Email_List.Contact_List.SelectedIndex = 1
        ' Yes confirms the edit, and the replacement text, including its "NAME: " prefix,
        ' overwrites the selected contact.
        Answer("Yes", "NAME: Bob;robert@example.org")
        Raise(Email_List.Contact_List, "DoubleClick")
        Assert.That(Items(Email_List.Contact_List)(1), [Is].EqualTo("NAME: Bob;robert@example.org"))
    End Sub
End Class
