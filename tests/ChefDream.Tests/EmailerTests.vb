Imports System.IO

''' <summary>Job 31: the Emailer sends a referring form's contents to a saved contact.</summary>
Public Class EmailerTests
    Inherits FormTest

    Private Shared Sub OpenFromCustomList()
        ' The contacts file holds one "NAME: name;address" line, and the items go in before the
        ' form opens, so the mailed body is expected to list eggs and milk under its header line.
        File.WriteAllLines(Path.Combine(ExportsDir, "EmailList.eml"), {"NAME: Ann;ann@example.org"})
        Custom_List.ItemList.Items.AddRange({"eggs", "milk"})
        Open(Custom_List)
        Click(Custom_List.SendEmail)
    End Sub

    <Test>
    Public Sub Custom_list_is_mailed_to_the_chosen_contact()
        OpenFromCustomList()
        ' Index 0 is Ann, the only contact read from the file; the subject is expected to name the
        ' Custom List it came from.
        Emailer.Contacts_List.SelectedIndex = 0
        Answer("OK")
        Click(Emailer.SendEmail)
        Assert.That(LastSeen(), Does.StartWith("Email Sent: You have sent an email to the email address : ann@example.org"))
        Dim mail As String = ReceivedMail().Single()
        Assert.That(mail, Does.Contain("To: ann@example.org"))
        Assert.That(mail, Does.Contain("Subject: Custom Shopping List"))
        Assert.That(mail, Does.Contain("Emailed Shopping List - from (emailer@mailservice.example)-----------------" & vbCrLf & "eggs" & vbCrLf & "milk"))
    End Sub

    <Test>
    Public Sub No_contact_chosen_gives_the_error_and_no_mail()
        OpenFromCustomList()
        ' No contact is selected, so sending is expected to fail with the error message and leave
        ' no mail behind.
        Answer("OK")
        Click(Emailer.SendEmail)
        Assert.That(LastSeen(), Does.Contain("An error occurred while sending your the information to your email"))
        Assert.That(ReceivedMail(), [Is].Empty)
    End Sub
End Class
