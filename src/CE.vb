Imports System.IO
''' <summary>
''' Configuration editor, shown by Dream when Recipes\ or Recipes\system_chefsdream.sys is missing.
''' It writes the layout Activator.enter2code_Click writes, without the activation code line.
''' </summary>
Public Class CE

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        On Error GoTo Err
        If Company_Name.Text = "" Then
            MsgBox("The company name is required. Please fill it in and click Save.", MsgBoxStyle.OkOnly, "Missing Information!")
            Exit Sub
        End If
        ' Creating Exports creates Recipes with it.
        My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\Recipes\Exports")
        Dim Writer As StreamWriter = File.CreateText(My.Application.Info.DirectoryPath & "\Recipes\system_chefsdream.sys")
        Writer.WriteLine(Company_Name.Text)
        Writer.WriteLine(License_Key.Text)
        Writer.Flush()
        Writer.Close()
        MsgBox("Your registration information was saved. Please start Chef's Dream again.", MsgBoxStyle.Information, "Saved!")
        Me.Close()
        Exit Sub

Err:
        MsgBox("An error # " & Err.Number & " has occurred. This means " & Err.Description)
    End Sub
End Class
