Imports System.IO

''' <summary>Jobs 32 to 35: the Activator, opened from Mix Master's Activate Software in demo.</summary>
Public Class ActivatorTests
    Inherits FormTest

    Private Shared Sub OpenActivator()
        Counter.reg_comp.Text = "Test Kitchen"
        Counter.Active_code.Text = "KEY-1"
        Answer("OK")
        Open(Mixer)
        Click(Mixer.Activate)
    End Sub

    <Test>
    Public Sub Submit_license_key_records_and_mails_it()
        OpenActivator()
        Answer("OK")
        Click(Activator.submit)
        Assert.That(LastSeen(), Does.StartWith("Chef's Dream Activated: You have submitted your software (License: KEY-1)"))
        Assert.That(File.ReadAllText(Path.Combine(RecipesDir, "registernfo.nfo")), [Is].EqualTo("COMPANY: Test Kitchen" & vbCrLf & "ACTIVATION KEY: KEY-1"))
        Dim mail As String = ReceivedMail().Single()
        Assert.That(mail, Does.Contain("To: licensing@vendor.example"))
        Assert.That(mail, Does.Contain("Company Name: Test Kitchen" & vbCrLf & "License Key: KEY-1"))
    End Sub
End Class
