Imports System.IO

''' <summary>Jobs 14 to 24: the Recipe Viewer, as Counter opens it.</summary>
Public Class RecipeViewTests
    Inherits FormTest

    ''' <summary>Opens the viewer once to make the ten category files, then writes some recipes.</summary>
    Private Shared Sub OpenWithRecipes()
        Open(Recipe_View)
        Recipe_View.Close()
        WriteCategory("APPETIZER.txt", Record("Zesty Dip", "Double-click to set picture 1", "2 cups sour cream", "1 tbsp dried chives"),
                      Record("Bean Salsa", "Double-click to set picture 1", "1 can black beans"))
        WriteCategory("CROCK POT.txt", Record("Pot Roast", "Double-click to set picture 1", "3 lbs beef chuck"))
        Open(Recipe_View)
    End Sub

    <Test>
    Public Sub Print_writes_the_shown_recipe_with_edits()
        Activated()
        Open(Recipe_View)
        Recipe_View.Recipe.Text = "Recipe: Zesty Dip" & vbCrLf & "2 cups sour cream, edited"
        Answer("OK")
        Click(Recipe_View.Print)
        Assert.That(File.ReadAllText(Path.Combine(RecipesDir, "Temp_Cook.txt")), [Is].EqualTo("Recipe: Zesty Dip" & vbCrLf & "2 cups sour cream, edited" & Environment.NewLine))
    End Sub

    <Test>
    Public Sub Custom_format_starts_wordpad_for_a_shown_recipe()
        Open(Recipe_View)
        Recipe_View.Recipe.Text = "Recipe: Zesty Dip"
        Answer("OK")
        Click(Recipe_View.Customform)
        Assert.That(LastSeen(), Does.Contain("Wordpad document"))
        WaitFor(Function() StartedStandIns().Length > 0)
        Assert.That(StartedStandIns(), [Is].EqualTo({"wordpad started "}))
    End Sub

    <Test>
    Public Sub Custom_format_without_a_recipe_asks_for_one()
        Open(Recipe_View)
        Answer("OK")
        Click(Recipe_View.Customform)
        Assert.That(LastSeen(), Does.Contain("A recipe must be active"))
        Threading.Thread.Sleep(500)
        Assert.That(StartedStandIns(), [Is].Empty)
    End Sub
End Class
