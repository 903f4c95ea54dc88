''' <summary>Job 36: the About box, as Counter opens it.</summary>
Public Class AboutTests
    Inherits FormTest

    <Test>
    Public Sub About_shows_version_registration_and_revision_notes()
        ' Counter runs on the two-line demo registration, so About is expected to show "Test
        ' Kitchen" and "KEY-1" behind its labels' prefixes, with the newest revision note last.
        OpenCounter()
        Click(Counter.About_Box)
        Assert.That(About.VER.Text, [Is].EqualTo("VERSION: 3.1.0.0"))
        Assert.That(About.COMP.Text, [Is].EqualTo("Registered To : Test Kitchen"))
        Assert.That(About.lic_code.Text, [Is].EqualTo("License Key: KEY-1"))
        Assert.That(About.NOTES.Text, Does.StartWith("REVISION NFO: " & vbCrLf).And.EndWith("VER: 3.1.0.0 - More secure license analysis and small other fixes. (Less conversions in Mix Master)"))
    End Sub
End Class
