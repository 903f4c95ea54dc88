''' <summary>Jobs 4 to 9: Mix Master, as Counter opens it.</summary>
Public Class MixerTests
    Inherits FormTest

    Private Shared Sub OpenMixer()
        ' In demo, Mix Master shows a nag message on load, and "OK" dismisses it.
        Answer("OK")
        Open(Mixer)
    End Sub

    <Test>
    Public Sub Suggestion_is_mailed_with_name_suggestion_and_note()
        OpenMixer()
        ' The replies go in prompt order: name, suggestion, "Yes" to adding a note, the note, then
        ' "No" and "OK" for the dialogs that follow.
        Answer("Ann", "More salt", "Yes", "Add pepper", "No", "OK")
        Click(Mixer.COMPLAIN)
        Assert.That(LastSeen(), Does.StartWith("Chef's Dream Suggestion Emailed"))
        Dim mail As String = ReceivedMail().Single()
        Assert.That(mail, Does.Contain("To: mailbox@brightkitchen.example"))
        Assert.That(mail, Does.Contain("Subject: Application SUGGESTION"))
        Assert.That(mail, Does.Contain("SUGGESTION IS :SUGGESTION: More salt"))
        Assert.That(mail, Does.Contain("USERNAME: Ann"))
        Assert.That(mail, Does.Contain("ADDITIONAL NOTES: " & vbCrLf & "Add pepper"))
    End Sub

    <Test>
    Public Sub Suggestion_that_cannot_be_sent_shows_the_error()
        OpenMixer()
        WithoutMailServer(
            Sub()
                ' Answer is called inside the action, after the server is stopped, because it
                ' clears Seen and the pending replies; without "Yes", no note is asked for.
                Answer("Ann", "More salt", "No", "OK")
                Click(Mixer.COMPLAIN)
            End Sub)
        Assert.That(LastSeen(), Does.StartWith("Error Occurred: An error occurred while making your suggestion"))
        Assert.That(ReceivedMail(), [Is].Empty)
    End Sub

    <Test>
    Public Sub Open_calculator_starts_calc_exe()
        OpenMixer()
        Click(Mixer.Show_Calc)
        ' Starting calc.exe does not wait for it, so the test polls the start log until the line
        ' appears.
        WaitFor(Function() StartedStandIns().Length > 0)
        Assert.That(StartedStandIns(), [Is].EqualTo({"calc.exe started "}))
    End Sub

    <Test>
    Public Sub Demo_offers_the_short_lists_and_the_nag_message()
        OpenMixer()
        Assert.That(LastSeen(), Does.StartWith("Please order the full version to have full access"))
        ' Demo fills each list with two units only, against 17 when activated.
        Assert.That(Items(Mixer.measure1), [Is].EqualTo({"TABLESPOONS", "CUPS"}))
        Assert.That(Items(Mixer.measure2), [Is].EqualTo({"TEASPOONS", "QUARTS"}))
        Assert.That(Mixer.Activate.Visible)
        Assert.That(Mixer.Text, Does.EndWith("v. 3.1.0.0"))
    End Sub

    <Test>
    Public Sub Convert_follows_the_pairs_and_keeps_the_last_result()
        ' Activated is set before the form opens, so Load sees it: no nag dialog, the full 17-unit
        ' lists and Activate hidden.
        Activated()
        Open(Mixer)
        Assert.That(Seen, [Is].Empty)
        Assert.That(Mixer.measure1.Items.Count, [Is].EqualTo(17))
        Assert.That(Mixer.measure2.Items.Count, [Is].EqualTo(17))
        Assert.That(Mixer.Activate.Visible, [Is].False)
        ' 2 tablespoons at 3 teaspoons each gives 6; then 8 cups at 4 per quart gives 2, and the
        ' lowercase names are expected to match.
        Convert("2", "TABLESPOONS", "TEASPOONS")
        Assert.That(Mixer.Calc_Units.Text, [Is].EqualTo("6"))
        Assert.That(Mixer.notes.Text, [Is].EqualTo("Table to Tea"))
        Convert("8", "cups", "quarts")
        Assert.That(Mixer.Calc_Units.Text, [Is].EqualTo("2"))
        Assert.That(Mixer.notes.Text, [Is].EqualTo("Cups to Quarts"))
        ' An empty amount, and a pair with no rule such as GRAMS to GRAMS, both leave the last
        ' result of 2 in place; only the latter rewrites notes.
        Convert("", "TABLESPOONS", "TEASPOONS")
        Assert.That(Mixer.Calc_Units.Text, [Is].EqualTo("2"))
        Assert.That(Mixer.notes.Text, [Is].EqualTo("Cups to Quarts"))
        Convert("5", "GRAMS", "GRAMS")
        Assert.That(Mixer.notes.Text, [Is].EqualTo("Not programmed or no change. Make a complaint."))
        Assert.That(Mixer.Calc_Units.Text, [Is].EqualTo("2"))
        ' A two-step conversion keeps its fraction where the decimal separator is a comma.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Try
            ' Grams go to ounces and then to pounds: 1000 / 28.349 is about 35.27, and that / 16
            ' is about 2.2047; under de-DE, CStr writes a comma, so the expected text carries it.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            Convert("1000", "GRAMS", "POUNDS")
            Assert.That(Mixer.Calc_Units.Text, [Is].EqualTo(CStr(1000 / 28.349 / 16)))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    Private Shared Sub Convert(ByVal amount As String, ByVal from As String, ByVal into As String)
        Mixer.Units.Text = amount
        Mixer.measure1.Text = from
        Mixer.measure2.Text = into
        Click(Mixer.Convert)
    End Sub

    <Test>
    Public Sub Figure_scales_the_result_to_the_servings_needed()
        OpenMixer()
        ' 1 tablespoon gives 3 teaspoons; for 6 servings from a recipe of 4, that is 3 * 6 / 4 =
        ' 4.5.
        Convert("1", "TABLESPOONS", "TEASPOONS")
        Mixer.servings.Text = "4"
        Mixer.RequiredServs.Text = "6"
        Click(Mixer.Figure)
        Assert.That(Mixer.Req_amnt.Text, [Is].EqualTo("4.5"))
        ' An empty servings box leaves the previous 4.5 in place.
        Mixer.servings.Text = ""
        Click(Mixer.Figure)
        Assert.That(Mixer.Req_amnt.Text, [Is].EqualTo("4.5"))
    End Sub

    <Test>
    Public Sub Convert_full_recipe_and_activate_software_open_their_forms()
        ' Activator is expected to copy the company and key from these two Counter labels when it
        ' opens.
        Counter.reg_comp.Text = "Test Kitchen"
        Counter.Active_code.Text = "KEY-1"
        OpenMixer()
        Click(Mixer.Convert_Full)
        Assert.That(IsOpen("Converter"))
        Click(Mixer.Activate)
        Assert.That(IsOpen("Activator"))
        Assert.That(Activator.companyname.Text, [Is].EqualTo("Test Kitchen"))
        Assert.That(Activator.activecode.Text, [Is].EqualTo("KEY-1"))
    End Sub
End Class
