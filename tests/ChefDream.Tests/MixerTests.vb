''' <summary>Jobs 4 to 9: Mix Master, as Counter opens it.</summary>
Public Class MixerTests
    Inherits FormTest

    Private Shared Sub OpenMixer()
        Answer("OK")
        Open(Mixer)
    End Sub

    <Test>
    Public Sub Suggestion_is_mailed_with_name_suggestion_and_note()
        OpenMixer()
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
        WaitFor(Function() StartedStandIns().Length > 0)
        Assert.That(StartedStandIns(), [Is].EqualTo({"calc.exe started "}))
    End Sub
End Class
