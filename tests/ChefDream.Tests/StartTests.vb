Imports System.IO

''' <summary>Jobs 1 to 3: the splash screen, the configuration editor and the main screen.</summary>
Public Class StartTests
    Inherits FormTest

    <Test>
    Public Sub Splash_opens_configuration_editor_when_Recipes_is_missing()
        ' Without the Recipes folder, the splash opens CE instead of Counter. Its message arrives
        ' later, hence the WaitFor.
        Directory.Delete(RecipesDir, True)
        Answer("OK")
        Open(Dream)
        Assert.That(IsOpen("CE"))
        Assert.That(Dream.FileCHK.Text, Does.Not.Contain("Existed"))
        WaitFor(Function() Seen.Count > 0)
        Assert.That(LastSeen(), Does.Contain("Unverified copy"))
        Assert.That(IsOpen("Counter"), [Is].False)
    End Sub

    <Test>
    Public Sub Splash_opens_configuration_editor_when_the_sys_file_is_missing()
        ' Recipes exists but there is no sys file, so CE still opens and Show_Off stays disabled.
        Open(Dream)
        Assert.That(IsOpen("CE"))
        Assert.That(Dream.FileCHK.Text, Does.Contain("Configuration Editor"))
        Assert.That(Dream.Show_Off.Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub Splash_opens_main_screen_when_Recipes_and_sys_file_exist()
        ' The sys file's first line is the company name that Counter shows, and the second is the
        ' key. Counter opens only after a wait.
        File.WriteAllLines(SysFile, {"Test Kitchen", "KEY-1"})
        Open(Dream)
        WaitFor(Function() IsOpen("Counter"))
        Assert.That(IsOpen("CE"), [Is].False)
        Assert.That(Counter.reg_comp.Text, [Is].EqualTo("Test Kitchen"))
        Answer("OK")
        Raise(Dream.Recipe_Loc, "Click")
        Assert.That(LastSeen(), Does.EndWith("Recipes(\Exports)"))
    End Sub

    <Test>
    Public Sub Configuration_editor_writes_the_sys_file_and_folders()
        ' Save must recreate the deleted folders, Exports included, and write the name and key as
        ' two lines before CE closes.
        Directory.Delete(RecipesDir, True)
        Open(CE)
        CE.Company_Name.Text = "Test Kitchen"
        CE.License_Key.Text = "KEY-1"
        Answer("OK")
        Click(CE.Save)
        Assert.That(File.ReadAllLines(SysFile), [Is].EqualTo({"Test Kitchen", "KEY-1"}))
        Assert.That(Directory.Exists(ExportsDir))
        Assert.That(LastSeen(), Does.Contain("start Chef's Dream again"))
        Assert.That(IsOpen("CE"), [Is].False)
    End Sub

    <Test>
    Public Sub Configuration_editor_refuses_an_empty_company_name()
        ' Only the key is filled in, so Save stops with a message and writes no sys file.
        Open(CE)
        CE.License_Key.Text = "KEY-1"
        Answer("OK")
        Click(CE.Save)
        Assert.That(LastSeen(), Does.StartWith("Missing Information!"))
        Assert.That(File.Exists(SysFile), [Is].False)
        Assert.That(IsOpen("CE"))
    End Sub

    <Test>
    Public Sub Main_screen_with_two_lines_is_demo()
        ' OpenCounter's sys file holds only the name and key lines. With no third line, Counter
        ' stays in demo, showing "Sit Time:" and FALSE.
        OpenCounter()
        Assert.That(Counter.reg_comp.Text, [Is].EqualTo("Test Kitchen"))
        Assert.That(Counter.Active_code.Text, [Is].EqualTo("KEY-1"))
        Assert.That(Counter.ACTIVE2.Text, [Is].EqualTo("Sit Time:"))
        Assert.That(Counter.full_active.Text, [Is].EqualTo("FALSE"))
    End Sub

    <Test>
    Public Sub Main_screen_with_an_invalid_key_and_a_code_stays_demo()
        ' A third line is given, but the key is rejected with a message and the screen stays in
        ' demo.
        File.WriteAllLines(SysFile, {"Test Kitchen", "ABCDE~FGHIJ~KLMNO~PQRST~UVWXY~ZABCD~EFGHI", "A~F~K~P~U~Z~E~"})
        Answer("OK")
        Open(Counter)
        Assert.That(LastSeen(), Does.StartWith("Invalid License Key"))
        Assert.That(Counter.ACTIVE2.Text, [Is].EqualTo("Sit Time:"))
        Assert.That(Counter.full_active.Text, [Is].EqualTo("FALSE"))
    End Sub

    <Test>
    Public Sub Main_screen_buttons_open_their_forms()
        OpenCounter()
        Answer("OK")
        Click(Counter.Mix_Master)
        Assert.That(IsOpen("Mixer"))
        Click(Counter.Recipe_Viewer)
        Assert.That(IsOpen("Recipe_View"))
        ' The chart opens in the emailer, which names it in ref_form.
        Click(Counter.Equiv_Chart)
        Assert.That(IsOpen("Emailer"))
        Assert.That(Emailer.ref_form.Text, [Is].EqualTo("Equivalency Chart"))
        Click(Counter.About_Box)
        Assert.That(IsOpen("About"))
        ' The viewer is closed first, and Shopping does not reopen it. In the shopping tests it is
        ' open only because they open it beforehand.
        Recipe_View.Close()
        Click(Counter.Shopping)
        Assert.That(IsOpen("Shopping_List"))
        Assert.That(IsOpen("Recipe_View"), [Is].False)
    End Sub
End Class
