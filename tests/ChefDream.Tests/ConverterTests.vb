Imports System.IO

''' <summary>Jobs 10 to 13: the full-recipe Converter, as Mix Master opens it.</summary>
Public Class ConverterTests
    Inherits FormTest

    ''' <summary>
    ''' The "OK" answers the demo nag Mix Master shows as it loads; when activated there is no nag,
    ''' and the next Answer clears the unused reply.
    ''' </summary>
    Private Shared Sub OpenConverter()
        Answer("OK")
        Open(Mixer)
        Click(Mixer.Convert_Full)
    End Sub

    ''' <summary>Adds 2 cups of flour and 3 pinches of love through the prompts, at a yield of 4.</summary>
    Private Shared Sub AddTwoIngredients()
        Activated()
        OpenConverter()
        Converter.Orig_YLD.Text = "4"
        ' Each ingredient takes three prompts: name, amount and unit number. Unit 4 gives "Cups",
        ' and 8 asks for the unit by name, so "pinches" answers a seventh prompt.
        Answer("flour", "2", "4", "love", "3", "8", "pinches")
        Click(Converter.Add_ingredient)
        Click(Converter.Add_ingredient)
    End Sub

    <Test>
    Public Sub Add_ingredient_fills_the_lists_from_the_prompts()
        AddTwoIngredients()
        Assert.That(Converter.Label2.Text, [Is].EqualTo("Original Yield:"))
        Assert.That(Items(Converter.Item), [Is].EqualTo({"flour", "love"}))
        Assert.That(Items(Converter.Amount), [Is].EqualTo({"2", "3"}))
        Assert.That(Items(Converter.Measurement), [Is].EqualTo({"Cups", "pinches"}))
        Assert.That(Seen(6), Does.StartWith("Other measurement type....: Define the (other) unit"))
        ' A unit outside 1 to 8, or a cancelled unit prompt, still gives the row its (empty) unit.
        Answer("salt", "1", "9", "pepper", "1")
        Click(Converter.Add_ingredient)
        Click(Converter.Add_ingredient)
        Assert.That(Items(Converter.Measurement), [Is].EqualTo({"Cups", "pinches", "", ""}))
    End Sub

    <Test>
    Public Sub Demo_locks_adding_and_exporting()
        OpenConverter()
        Assert.That(Converter.Label2.Text, [Is].EqualTo("Non-Activated Copy"))
        Assert.That(Converter.Add_ingredient.Enabled, [Is].False)
        Answer("Soup : Tomato : Hot", "OK")
        ' The button is enabled by hand so the click reaches the export handler, which must still
        ' refuse in demo and write no file.
        Converter.ExportRecipe.Enabled = True
        Click(Converter.ExportRecipe)
        Assert.That(LastSeen(), Does.StartWith("Locked Function!!!"))
        Assert.That(Directory.GetFiles(ExportsDir), [Is].Empty)
    End Sub

    <Test>
    Public Sub New_yield_by_double_click_and_slider_scales_the_amounts()
        AddTwoIngredients()
        ' The yield goes from 4 to 10, so each amount is scaled by 10/4: flour 2 gives 5 and love
        ' 3 gives 7.5, and the slider follows to 10.
        Answer("10")
        Raise(Converter.New_Yld, "DoubleClick")
        Assert.That(Converter.New_Yld.Text, [Is].EqualTo("10"))
        Assert.That(Items(Converter.Converted), [Is].EqualTo({"5", "7.5"}))
        Assert.That(Converter.TrackBar1.Value, [Is].EqualTo(10))
        ' Setting Value does not raise Scroll, hence the explicit Raise; at yield 2 the factor is
        ' 2/4, giving 1 and 1.5.
        Converter.TrackBar1.Value = 2
        Raise(Converter.TrackBar1, "Scroll")
        Assert.That(Converter.New_Yld.Text, [Is].EqualTo("2"))
        Assert.That(Items(Converter.Converted), [Is].EqualTo({"1", "1.5"}))
        ' A yield past the slider's end moves it to that end; a cancelled prompt to its start.
        Answer("20000")
        Raise(Converter.New_Yld, "DoubleClick")
        Assert.That(Items(Converter.Converted), [Is].EqualTo({"10000", "15000"}))
        Assert.That(Converter.TrackBar1.Value, [Is].EqualTo(10000))
        Answer()
        Raise(Converter.New_Yld, "DoubleClick")
        Assert.That(Converter.TrackBar1.Value, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub Export_writes_both_lists_and_yields()
        AddTwoIngredients()
        Answer("10")
        Raise(Converter.New_Yld, "DoubleClick")
        ' The file takes its name from the part between the " : " separators of the dish name,
        ' here "Tomato.txt".
        Answer("Soup : Tomato : Hot", "No")
        Click(Converter.ExportRecipe)
        Assert.That(LastSeen(), Does.StartWith("Export completed successfully)"))
        Dim lines As String() = File.ReadAllLines(Path.Combine(ExportsDir, "Tomato.txt"))
        Assert.That(lines(0), [Is].EqualTo("Name of Dish: Soup : Tomato : Hot"))
        Assert.That(lines, Has.Member("Original Recipe Yield : 4"))
        ' Original amounts keep their units; the converted block at yield 10 lists love as 7.5,
        ' not 3.
        Assert.That(lines, Has.Member("Ingredient Name: flour;     Amount : 2  Cups"))
        Assert.That(lines, Has.Member("Converted Quantities Yielding : 10"))
        Assert.That(lines, Has.Member("Ingredient Name: love;     Amount : 7.5  pinches"))
        ' A name without " : " (as an imported recipe's "Recipe: Name") names the file whole; a
        ' cancelled name prompt exports nothing.
        Answer("Tomato Soup", "No")
        Click(Converter.ExportRecipe)
        Assert.That(File.Exists(Path.Combine(ExportsDir, "Tomato Soup.txt")))
        ' With no reply the name prompt is cancelled, so it is the only dialog seen and the folder
        ' still holds just the two earlier exports.
        Answer()
        Click(Converter.ExportRecipe)
        Assert.That(Seen, Has.Count.EqualTo(1))
        Assert.That(Directory.GetFiles(ExportsDir), Has.Length.EqualTo(2))
    End Sub

    <Test>
    Public Sub Export_offers_to_create_a_missing_folder()
        AddTwoIngredients()
        ' Deleting Recipes removes Exports with it, so the export hits VB error 76, path not
        ' found; "Yes" lets it create the folders, but this attempt still writes no recipe file.
        Directory.Delete(RecipesDir, True)
        Answer("Soup : Tomato : Hot", "Yes")
        Click(Converter.ExportRecipe)
        Assert.That(LastSeen(), Does.StartWith("Create Missing Directory(ies): An error # 76"))
        Assert.That(Directory.Exists(ExportsDir))
        Assert.That(File.Exists(Path.Combine(ExportsDir, "Tomato.txt")), [Is].False)
    End Sub

    <Test>
    Public Sub Clear_boxes_empties_all_four_lists()
        AddTwoIngredients()
        Answer("10")
        Raise(Converter.New_Yld, "DoubleClick")
        ' Button1 is the clear button; after a yield change, all four lists, converted included,
        ' must end empty.
        Click(Converter.Button1)
        Assert.That(Converter.Item.Items.Count + Converter.Amount.Items.Count + Converter.Measurement.Items.Count + Converter.Converted.Items.Count, [Is].EqualTo(0))
    End Sub
End Class
