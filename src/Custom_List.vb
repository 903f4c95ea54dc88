''' <summary>
''' Keeps a shopping list in a list box that the user can add to, edit by double-click, save to a
''' numbered file under the application's Recipes\Exports folder, load from a chosen file, or pass
''' to an email form. The list box is the state the handlers share. Export writes its items in
''' order, one per line, and import appends each non-empty line of a file, so importing an export
''' appends the same entries after any existing ones.
''' </summary>
Public Class Custom_List

    Private Sub Add_Item_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add_Item.Click
        Dim additem As String
        additem = InputBox("Please enter the description of the item to add to your shopping list", "Item entry")
        ' InputBox returns an empty string on Cancel, and that adds nothing.
        If additem <> "" Then ItemList.Items.Add(additem)
    End Sub

    Private Sub ItemList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemList.DoubleClick

        Dim ingredient_editor As String = ""
        Dim got_ingredient As String
        Dim selected_ingredient As Integer

        selected_ingredient = ItemList.SelectedIndex
        ' SelectedIndex is -1 when the double-click hits no item, and then there is nothing to
        ' edit.
        If selected_ingredient < 0 Then Exit Sub
        got_ingredient = MsgBox("You have selected an item entry to change. Your selected entry says:" & vbCrLf & vbCrLf & ItemList.Text & vbCrLf & vbCrLf & "Is this the item you would like to edit?", MsgBoxStyle.YesNoCancel, "Confirm ingredient entry to edit...")

        If got_ingredient = MsgBoxResult.Yes Then
            ' The current text is passed as the default, so the user edits the entry in place
            ' rather than retyping it.
            ingredient_editor = InputBox("Please make your changes to the following entry and then click ''OK'' to save them.", "Edit Ingredient Entry...", ItemList.Text)
            ' An empty string from Cancel keeps the entry as it was.
            If ingredient_editor <> "" Then ItemList.Items.Item(selected_ingredient) = ingredient_editor
            Exit Sub
        ElseIf got_ingredient = MsgBoxResult.No Then
            MsgBox("Please double-click the correct entry to edit.", , "Wrong entry selected...")
            Exit Sub
        ElseIf got_ingredient = MsgBoxResult.Cancel Then
            Exit Sub
        End If
    End Sub

    Private Sub Export2File_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Export2File.Click
        Dim shoppinglist_filename As String
        Dim x As Integer
        Dim current_file_name As Integer = 0

        ' Any runtime error from here on jumps to Fncerror, which shows its number and
        ' description.
        On Error GoTo Fncerror
        x = 1
        current_file_name = 1
        ' FileExists returns a Boolean, and comparing it with 0 is true once the file is absent,
        ' so the loop stops at the first free number. For example, if lists 1 and 2 exist, it
        ' stops at 3.
        Do Until My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\Recipes\Exports\" & "Custom shopping list - " & current_file_name & ".slf") = 0
            current_file_name = current_file_name + 1
            ' This caps the search, so the loop ends at 1001 if every name up to 1000 is taken.
            If current_file_name > 1000 Then Exit Do
        Loop
        If current_file_name >= 1000 Then
            MsgBox("You will need to clear out some of your shopping lists area (" & My.Application.Info.DirectoryPath & "\Recipes\Exports) because you are allowed 1000 shopping list. You are there now, please organize your list.", , "Shopping List Area Full!")
            Exit Sub
        End If

        shoppinglist_filename = My.Application.Info.DirectoryPath & "\Recipes\Exports\" & "Custom shopping list - " & current_file_name & ".slf"

        ' The number was chosen so that no file exists under this name, so creating the writer
        ' does not overwrite an earlier list.
        Dim text As New System.IO.StreamWriter(shoppinglist_filename)

        For x = 0 To ItemList.Items.Count - 1
            text.WriteLine(ItemList.Items.Item(x))
        Next x
        ' Flushing and closing the writer puts every line on disk before the message reports the
        ' path.
        text.Flush()
        text.Close()
        MsgBox("Shopping List Exported to " & shoppinglist_filename, , "Export Complete")
        Exit Sub

Fncerror:  'handle any error that you can
        MsgBox("An error # " & Err.Number & " has occurred. This means " & Err.Description)
    End Sub

    Private Sub Custom_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SendEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendEmail.Click
        Emailer.ref_form.Text = "Custom Shopping List"
        My.Application.DoEvents()
        Emailer.Show()
        Exit Sub
    End Sub

    Private Sub ImportfromFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportfromFile.Click
        Dim swfiler As IO.StreamReader
        Dim shoppingitem As String
        FileOpener.InitialDirectory = My.Application.Info.DirectoryPath & "\Recipes\Exports"
        ' Cancelling the dialog leaves the list unchanged.
        If FileOpener.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        swfiler = New IO.StreamReader(FileOpener.FileName)
        If FileOpener.FileName <> "" Then
            Do
                shoppingitem = swfiler.ReadLine()
                ' ReadLine returns Nothing at the end of the file, and that compares equal to an
                ' empty string here, so neither blank lines nor the end marker are added.
                If shoppingitem <> "" Then
                    ItemList.Items.Add(shoppingitem)
                End If
            Loop Until shoppingitem Is Nothing
        End If
        swfiler.Close()
    End Sub

End Class
