Imports System.IO

''' <summary>Jobs 14 to 24: the Recipe Viewer, as Counter opens it.</summary>
Public Class RecipeViewTests
    Inherits FormTest

    ''' <summary>
    ''' The picture lives in RecipesDir under a fixed name. OpenWithRecipes saves a real 4 by 4 PNG
    ''' there, so the Pot Roast record points at a file that exists when the viewer shows it.
    ''' </summary>
    Private Shared ReadOnly Picture As String = Path.Combine(RecipesDir, "roast.png")

    ''' <summary>
    ''' Opens the viewer once to make the ten category files, writes recipes into two of them
    ''' (the pot roast with a picture) and opens it again.
    ''' </summary>
    Private Shared Sub OpenWithRecipes()
        ' The first load writes the ten category files. Closing the viewer before the recipes are
        ' written lets the Open at the end load again and list them.
        Open(Recipe_View)
        Recipe_View.Close()
        WriteCategory("APPETIZER.txt", Record("Zesty Dip", "Double-click to set picture 1", "2 cups sour cream", "1 tbsp dried chives"),
                      Record("Bean Salsa", "Double-click to set picture 1", "1 can black beans", "2 limes"))
        WriteCategory("CROCK POT.txt", Record("Pot Roast", Picture, "3 lbs beef chuck"))
        Using image As New Bitmap(4, 4)
            image.Save(Picture, Imaging.ImageFormat.Png)
        End Using
        Open(Recipe_View)
    End Sub

    ''' <summary>Double-clicks a recipe in one of the ten lists, as a person shows it.</summary>
    Private Shared Sub Show(ByVal list As ListBox, ByVal name As String)
        ' The item is selected before the event is raised, the way a click comes before a
        ' double-click. Raise fires the event that the string names.
        list.SelectedItem = name
        Raise(list, "DoubleClick")
    End Sub

    <Test>
    Public Sub Load_creates_the_missing_category_files()
        Open(Recipe_View)
        ' Each of the ten names becomes a file name by adding ".txt", and every file must hold
        ' exactly two lines: a header and a dash rule.
        For Each name As String In {"APPETIZER", "DESSERT", "CROCK POT", "DRINK", "ENTREE", "BREAKFAST", "SANDWICH", "OTHER", "SAUCE", "SIDE"}
            Dim lines As String() = File.ReadAllLines(Path.Combine(RecipesDir, name & ".txt"))
            Assert.That(lines.Length, [Is].EqualTo(2), name)
            Assert.That(lines(0), Does.EndWith("RECIPE BOOKLET"), name)
        Next
        ' The header is plural ("APPETIZERS") though the file name is not, so the whole content of
        ' one file is checked exactly.
        Assert.That(File.ReadAllLines(Path.Combine(RecipesDir, "APPETIZER.txt")), [Is].EqualTo({"APPETIZERS RECIPE BOOKLET", "----------------------------------------"}))
    End Sub

    <Test>
    Public Sub Load_lists_sorted_names_with_counts_and_demo_disables_three_buttons()
        OpenWithRecipes()
        ' Bean Salsa sorts before Zesty Dip even though OpenWithRecipes writes it second, so the
        ' sorting is the viewer's own.
        Assert.That(Items(Recipe_View.App_List), [Is].EqualTo({"Bean Salsa", "Zesty Dip"}))
        Assert.That(Items(Recipe_View.CrockList), [Is].EqualTo({"Pot Roast"}))
        Assert.That(Recipe_View.App_cnt.Text, [Is].EqualTo("Recipe Count: 2"))
        Assert.That(Recipe_View.crock_cnt.Text, [Is].EqualTo("Recipe Count: 1"))
        For Each count As Label In {Recipe_View.dessert_cnt, Recipe_View.drink_cnt, Recipe_View.ent_cnt, Recipe_View.break_cnt, Recipe_View.Sand_cnt, Recipe_View.Sauce_cnt, Recipe_View.side_cnt, Recipe_View.o__cnt}
            Assert.That(count.Text, [Is].EqualTo("Recipe Count: 0"), count.Name)
        Next
        ' The overall count is the sum over the ten lists: 2 appetizers + 1 crock pot dish = 3.
        Assert.That(Recipe_View.ov_al_cnt.Text, [Is].EqualTo("Overall Recipe Count: 3"))
        ' The three Enabled flags are joined with Or and the result must be False, so each button
        ' is disabled when Activated was not called.
        Assert.That(Recipe_View.Import_Recipe.Enabled Or Recipe_View.Email_Recipe.Enabled Or Recipe_View.Print.Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub Activated_load_keeps_import_email_and_print()
        ' Activated must run before the viewer loads, because the load is what turns the three
        ' buttons off. And requires all three to stay enabled.
        Activated()
        OpenWithRecipes()
        Assert.That(Recipe_View.Import_Recipe.Enabled And Recipe_View.Email_Recipe.Enabled And Recipe_View.Print.Enabled)
    End Sub

    <Test>
    Public Sub Double_click_shows_the_record_its_title_and_pictures()
        OpenWithRecipes()
        Show(Recipe_View.App_List, "Zesty Dip")
        Dim zesty As String() = Record("Zesty Dip", "Double-click to set picture 1", "2 cups sour cream", "1 tbsp dried chives")
        ' The expected text is every line of the record but its last, joined with CRLF and ending
        ' in CRLF. Take(Length - 1) drops the final line that Record builds.
        Assert.That(Recipe_View.Recipe.Text, [Is].EqualTo(String.Join(vbCrLf, zesty.Take(zesty.Length - 1)) & vbCrLf))
        Assert.That(Recipe_View.Entry_Name.Text, [Is].EqualTo("Recipe: Zesty Dip"))
        ' The picture slot holds placeholder text rather than a path, so no image location is set.
        Assert.That(Recipe_View.PictureBox1.ImageLocation, [Is].Null)
        Show(Recipe_View.CrockList, "Pot Roast")
        ' Showing a second record replaces the text rather than adding to it, so nothing of Zesty
        ' Dip may remain.
        Assert.That(Recipe_View.Recipe.Text, Does.StartWith("Recipe: Pot Roast" & vbCrLf).And.Contain("3 lbs beef chuck").And.Not.Contain("sour cream"))
        Assert.That(Recipe_View.Entry_Name.Text, [Is].EqualTo("Recipe: Pot Roast"))
        Assert.That(Recipe_View.PictureBox1.ImageLocation, [Is].EqualTo(Picture))
        Assert.That(Recipe_View.PictureBox2.ImageLocation, [Is].Null)
        ' A record with no picture block shows no earlier record's picture, and a record longer
        ' than a hundred lines shows whole.
        Dim toast As String() = Record("Plain Toast", "", "2 slices white bread").Where(Function(l) l <> "" AndAlso l <> "ATTACHED PICTURE:" AndAlso l <> "Double-click to set picture 2").ToArray()
        Dim stew As String() = Record("Big Stew", "", Enumerable.Range(1, 120).Select(Function(i) i & " cups beef stock").ToArray())
        WriteCategory("CROCK POT.txt", Record("Pot Roast", Picture, "3 lbs beef chuck"), toast, stew)
        ' The lists are filled on load, so the viewer is closed and reopened to read the rewritten
        ' crock pot file.
        Recipe_View.Close()
        Open(Recipe_View)
        Show(Recipe_View.CrockList, "Plain Toast")
        Assert.That(Recipe_View.Recipe.Text, Does.StartWith("Recipe: Plain Toast"))
        Assert.That(Recipe_View.PictureBox1.ImageLocation, [Is].Null)
        Show(Recipe_View.CrockList, "Big Stew")
        ' The last ingredient and the saved note must both appear, which shows that no line past
        ' the hundredth was dropped.
        Assert.That(Recipe_View.Recipe.Text, Does.Contain("120 cups beef stock").And.Contain("This recipe was saved"))
    End Sub

    <Test>
    Public Sub Import_recipe_fills_the_converter_lists()
        Activated()
        OpenWithRecipes()
        Show(Recipe_View.App_List, "Zesty Dip")
        Answer("OK")
        Click(Recipe_View.Import_Recipe)
        Assert.That(LastSeen(), Does.Contain("Please remember to set your yield"))
        Assert.That(IsOpen("Converter"))
        ' Each line splits into amount, measurement and the rest as item. For example, "2 cups
        ' sour cream" gives 2, cups and sour cream.
        Assert.That(Items(Converter.Item), [Is].EqualTo({"sour cream", "dried chives"}))
        Assert.That(Items(Converter.Amount), [Is].EqualTo({"2", "1"}))
        Assert.That(Items(Converter.Measurement), [Is].EqualTo({"cups", "tbsp"}))
        Assert.That(Converter.dishtitle_text.Text, [Is].EqualTo("Recipe: Zesty Dip"))
        ' A line of fewer than four words is not taken, and the import says so.
        Show(Recipe_View.App_List, "Bean Salsa")
        ' Two replies are queued: one for the message naming the skipped "2 limes" line and one
        ' for the yield reminder. Seen counts both.
        Answer("OK", "OK")
        Click(Recipe_View.Import_Recipe)
        Assert.That(Seen.Count, [Is].EqualTo(2))
        Assert.That(Seen(0), Does.Contain("2 limes"))
        ' The Converter lists are added to, not reset: black beans follows the two Zesty Dip
        ' items. "2 limes" has only two words and is left out.
        Assert.That(Items(Converter.Item), [Is].EqualTo({"sour cream", "dried chives", "black beans"}))
    End Sub

    <Test>
    Public Sub Import_without_a_recipe_says_it_is_missing()
        Activated()
        OpenWithRecipes()
        Answer("OK")
        Click(Recipe_View.Import_Recipe)
        ' With nothing shown, the import stops at the missing-contents message and Converter never
        ' opens.
        Assert.That(LastSeen(), Does.StartWith("Missing recipe contents,...:"))
        Assert.That(IsOpen("Converter"), [Is].False)
        ' Once a recipe is shown, the same click imports normally, and the failed attempt left
        ' nothing in the lists.
        Show(Recipe_View.App_List, "Zesty Dip")
        Answer("OK")
        Click(Recipe_View.Import_Recipe)
        Assert.That(Items(Converter.Item), [Is].EqualTo({"sour cream", "dried chives"}))
    End Sub

    <Test>
    Public Sub Display_full_recipe_text_shows_the_recipe()
        OpenWithRecipes()
        Show(Recipe_View.App_List, "Bean Salsa")
        Answer("OK")
        Click(Recipe_View.show_recipe)
        Assert.That(LastSeen(), Does.StartWith("Full Recipe Text: Full Recipe Text : " & vbCrLf & "Recipe: Bean Salsa").And.EndWith("END!!!!!"))
    End Sub

    <Test>
    Public Sub Email_recipe_opens_the_emailer_with_the_recipe()
        Activated()
        OpenWithRecipes()
        Show(Recipe_View.App_List, "Bean Salsa")
        Click(Recipe_View.Email_Recipe)
        Assert.That(IsOpen("Emailer"))
        ' ref_form holds the caption of the form that opened the emailer, and the body is the
        ' viewer's text unchanged.
        Assert.That(Emailer.ref_form.Text, [Is].EqualTo("Recipe Viewer"))
        Assert.That(Emailer.Email_Body.Text, [Is].EqualTo(Recipe_View.Recipe.Text))
        Assert.That(Emailer.SendEmail.Enabled)
    End Sub

    <Test>
    Public Sub File_analysis_shows_the_line_asked_for()
        OpenWithRecipes()
        ' Replies are used in order: a Yes, the entry number "3", an OK and a No. Exactly four
        ' messages are expected.
        Answer("Yes", "3", "OK", "No")
        Click(Recipe_View.File_Analysis)
        Assert.That(Seen.Count, [Is].EqualTo(4))
        Assert.That(Seen(2), Does.EndWith(": Array Entry # 3 reads as ''Recipe: Zesty Dip'' ...looping..."))
    End Sub

    <Test>
    Public Sub Picture_info_and_cookbook_give_their_messages()
        Open(Recipe_View)
        ' One OK is queued for each of the two buttons' messages. PicNFO also makes the SpecCode
        ' box visible, showing the picture-block marker.
        Answer("OK", "OK")
        Click(Recipe_View.PicNFO)
        Assert.That(Recipe_View.SpecCode.Visible)
        Assert.That(Recipe_View.SpecCode.Text, Does.Contain("ATTACHED PICTURE:"))
        Click(Recipe_View.Gen_Book)
        Assert.That(LastSeen(), Does.EndWith("Not yet implemeneted"))
    End Sub

    <Test>
    Public Sub Print_writes_the_shown_recipe_with_edits()
        ' Activated is needed here because Print is disabled otherwise, as the load test shows.
        Activated()
        Open(Recipe_View)
        ' The text box is edited directly, and Print writes what the box holds rather than the
        ' stored record.
        Recipe_View.Recipe.Text = "Recipe: Zesty Dip" & vbCrLf & "2 cups sour cream, edited"
        Answer("OK")
        Click(Recipe_View.Print)
        ' The written file ends with Environment.NewLine after the box's text.
        Assert.That(File.ReadAllText(Path.Combine(RecipesDir, "Temp_Cook.txt")), [Is].EqualTo("Recipe: Zesty Dip" & vbCrLf & "2 cups sour cream, edited" & Environment.NewLine))
    End Sub

    <Test>
    Public Sub Custom_format_starts_wordpad_for_a_shown_recipe()
        Open(Recipe_View)
        Recipe_View.Recipe.Text = "Recipe: Zesty Dip"
        Answer("OK")
        Click(Recipe_View.Customform)
        Assert.That(LastSeen(), Does.Contain("Wordpad document"))
        ' The start is recorded only after a delay, so WaitFor polls until there is one. The
        ' single expected entry keeps its trailing space.
        WaitFor(Function() StartedStandIns().Length > 0)
        Assert.That(StartedStandIns(), [Is].EqualTo({"wordpad started "}))
    End Sub

    <Test>
    Public Sub Custom_format_without_a_recipe_asks_for_one()
        Open(Recipe_View)
        Answer("OK")
        Click(Recipe_View.Customform)
        Assert.That(LastSeen(), Does.Contain("A recipe must be active"))
        ' The half-second sleep gives a wrongly started program time to be recorded before the
        ' empty check.
        Threading.Thread.Sleep(500)
        Assert.That(StartedStandIns(), [Is].Empty)
    End Sub
End Class
