' Keeps a list of name and email entries in a list box, loaded from and saved to one fixed text
' file under the application folder. On load, each nonblank line of the file becomes one item. Add
' appends a new item, double-click replaces an item's text, and Save rewrites the whole file from
' the list, one item per line, so reloading restores the same items in the same order.
Imports System.IO
Public Class Email_List

    Private Sub Add_Person_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add_Person.Click
        ' Both boxes must be nonempty; the item is stored as the prefix "NAME: ", then the name, a
        ' semicolon and the address.
        If PersonName.Text <> "" And EmailAddy.Text <> "" Then
            Contact_List.Items.Add("NAME: " & PersonName.Text & ";" & EmailAddy.Text)
        Else
            MsgBox("Both boxes a required. Please fill them in, click Add Person until all parties are shown and then click Save List", MsgBoxStyle.OkOnly, "Missing Information!")
        End If
    End Sub

    Private Sub Save_List_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_List.Click
        On Error GoTo Err

        Dim j As Integer
        Dim filename As String = My.Application.Info.DirectoryPath & "\Recipes\Exports\EmailList.eml"
        ' The writer replaces any existing file rather than appending to it; if the Exports folder
        ' is missing the constructor throws and control jumps to Err.
        Dim objfile As New System.IO.StreamWriter(filename)

        For j = 0 To Contact_List.Items.Count - 1

            objfile.WriteLine(Contact_List.Items.Item(j))

        Next j

        objfile.Flush()
        objfile.Close()

        MsgBox("Email contacts file saved successfully!", MsgBoxStyle.OkOnly, "Saved!")

        Exit Sub

Err:
        MsgBox("An error # " & Err.Number & " has occurred. This means " & Err.Description)
    End Sub

    Private Sub Email_List_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Same path that Save writes, so a saved list reappears the next time the form loads.
        Dim filename As String = My.Application.Info.DirectoryPath & "\Recipes\Exports\EmailList.eml"
        'open the file
        Dim objfile As StreamReader
        Dim strline As String

        'so the program doesn't crash...
        On Error GoTo Err

        'check if the file for the previous entries exists
        If My.Computer.FileSystem.FileExists(filename) Then
            'Open the existing text file
            objfile = New StreamReader(filename)

            'Read the file record by record
            Do
                strline = objfile.ReadLine
                ' Comparing with Nothing treats it as an empty string, so blank lines are skipped,
                ' while the loop still stops only when ReadLine returns Nothing at end of file.
                If strline <> Nothing Then
                    'write record to listbox
                    Contact_List.Items.Add(strline)
                End If
            Loop Until strline Is Nothing

            'close the file
            objfile.Close()
        End If

        Exit Sub

Err:
        MsgBox("An error # " & Err.Number & " has occurred. This means " & Err.Description)
    End Sub

    Private Sub Contact_List_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Contact_List.DoubleClick
        Dim new_entry As String = ""
        Dim x As String
        Dim strOutput As String
        Dim pos As Integer
        Dim pt As String = vbCrLf
        ' SelectedIndex is -1 when no item is selected, so the replacement below checks pos >= 0
        ' before writing.
        pos = Contact_List.SelectedIndex
        strOutput = "You have selected an email address entry to change. " & _
        "Your selected entry says:" & pt & pt & _
        Contact_List.Text & pt & pt & _
        "Is this the item you would like to edit?"
        x = MsgBox(strOutput, MsgBoxStyle.YesNoCancel, "Confirm ingredient entry to edit...")
        ' Cancelling the input box returns an empty string, which leaves the item unchanged.
        If x = vbYes Then
            'give the user a way to edit the entry
            new_entry = InputBox("Please make your changes to the following entry and then click ''OK'' to save them.", "Edit Ingredient Entry...", Contact_List.Text)
            'place new entry where the old one was by using the proper index
            If pos >= 0 And new_entry <> "" Then Contact_List.Items(pos) = new_entry
        ElseIf x = vbNo Then
            ' No only shows a hint and Cancel does nothing; the list is untouched in both cases.
            MsgBox("Please double-click the correct entry to edit.", MsgBoxStyle.OkOnly, "Wrong entry selected...")
        ElseIf x = vbCancel Then
        End If 'end if for asking user if they wish to change entry
    End Sub

    Private Sub Contact_List_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Contact_List.SelectedIndexChanged

    End Sub
End Class
