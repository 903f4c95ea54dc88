Imports System.IO

''' <summary>Jobs 32 to 35: the Activator, opened from Mix Master's Activate Software in demo.</summary>
Public Class ActivatorTests
    Inherits FormTest

    ''' <summary>
    ''' Counter's two labels are filled directly instead of through its Load; the "OK" dismisses Mix
    ''' Master's demo nag, and Activate then opens the Activator on those values.
    ''' </summary>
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

    <Test>
    Public Sub Double_click_sets_company_and_key_and_asks_again_when_empty()
        OpenActivator()
        ' The empty first reply makes the double-click ask again, so two dialogs are seen and the
        ' second reply becomes the company name.
        Answer("", "Other Kitchen")
        Raise(Activator.companyname, "DoubleClick")
        Assert.That(Seen.Count, [Is].EqualTo(2))
        Assert.That(Activator.companyname.Text, [Is].EqualTo("Other Kitchen"))
        Answer("KEY-2")
        Raise(Activator.activecode, "DoubleClick")
        Assert.That(Activator.activecode.Text, [Is].EqualTo("KEY-2"))
    End Sub

    <Test>
    Public Sub Activation_code_is_refused_for_a_key_without_parts()
        OpenActivator()
        Answer("OK")
        ' The key "KEY-1", copied from Counter, is expected to be refused at once with a single
        ' message, before any other dialog.
        Click(Activator.enter2code)
        Assert.That(LastSeen(), Does.StartWith("Invalid License Information: "))
        Assert.That(Seen.Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub Activation_code_is_refused_for_a_key_that_fails_the_octet_rules()
        ' The two-line file is written first so the test can show that a refused key leaves it
        ' without a third, activation code, line.
        File.WriteAllLines(SysFile, {"Test Kitchen", "KEY-1"})
        OpenActivator()
        ' Seven five-letter groups joined by "~" give a key shaped in parts, so the refusal must
        ' come from the later key check, which leaves LICENSE_PASS at "FALSE" and enter2code
        ' visible.
        Activator.activecode.Text = "ABCDE~FGHIJ~KLMNO~PQRST~UVWXY~ZABCD~EFGHI"
        Answer("OK")
        Click(Activator.enter2code)
        Assert.That(LastSeen(), Does.StartWith("Invalid License Key: Your license key is invalid. Reverting to demo mode"))
        Assert.That(Seen.Count, [Is].EqualTo(1))
        Assert.That(Activator.LICENSE_PASS.Text, [Is].EqualTo("FALSE"))
        Assert.That(File.ReadAllLines(SysFile), [Is].EqualTo({"Test Kitchen", "KEY-1"}))
        Assert.That(Activator.enter2code.Visible)
    End Sub
End Class
