''' <summary>
''' Scales a recipe's ingredient quantities from an original yield to a new one, and can write both
''' versions to a text file. Four list boxes (Item, Amount, Measurement and Converted) hold one
''' entry per ingredient at matching indexes. Adding an ingredient appends to the first three. Any
''' change to New_Yld's text rebuilds Converted from Amount. The new yield can be typed, entered by
''' double-click or set with the slider, and each path ends in New_Yld_TextChanged. Adding and
''' exporting depend on text held in the Counter form.
''' </summary>
Public Class Converter

    ''' <summary>
    ''' The export path is kept at form level so the error handler can show it and reuse it after
    ''' the write fails.
    ''' </summary>
    Dim Pather As String
    Private Sub Converter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Adding and exporting are enabled only when Counter.ACTIVE2 shows text other than "Sit
        ' Time:"; otherwise the label marks the copy as non-activated.
        If Counter.ACTIVE2.Text <> "Sit Time:" Then
            Add_ingredient.Enabled = True
            ExportRecipe.Enabled = True
            Label2.Text = "Original Yield:"
        Else
            Add_ingredient.Enabled = False
            ExportRecipe.Enabled = False
            Label2.Text = "Non-Activated Copy"

        End If
    End Sub


    Private Sub Add_ingredient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add_ingredient.Click
        Dim m As String
        Dim q As Object
        Dim n As Integer
        Dim strResponses As String
        Dim Other = ""
        m = InputBox("Please enter the name of the ingredient.", "Ingredient Name...")
        ' The quantity is stored as typed and parsed later with Val, so fractions must be
        ' decimals: Val("3/4") stops at the slash and gives 3.
        q = InputBox("Please enter the quantity in decimal format. 3/4 = 0.75 or 1/8 = 0.125 or 1/3 = 0.333 or 1/16 =.0625", "Quantity of : " & m)
        strResponses = "Please enter the unit by selecting from the following options: " & vbCrLf & vbCrLf & "  1 - Tablespoon ; 2 - Teaspoon ; 3 - Ounce ; 4 - Cups ; 5 - Pinch ; 6 - Quarts ; 7 - Grams ; 8 - Other" & vbCrLf & " Please select a numbered option to define your measurement type."
        ' Val gives 0 for blank, cancelled or non-numeric input, so anything outside 1–7 reaches
        ' Case Else and adds Other, which stays empty unless 8 was chosen.
        n = Val(InputBox(strResponses))
        If n = 8 Then
            Other = InputBox("Define the (other) unit: ", "Other measurement type....")
        End If
        ' Name, amount and unit are appended in one pass, so index k in Item, Amount and
        ' Measurement describes the same ingredient; export relies on this.
        Item.Items.Add(m)
        Amount.Items.Add(q)
        Select Case n

            Case 1
                Measurement.Items.Add("Tablespoons")
            Case 2
                Measurement.Items.Add("Teaspoons")
            Case 3
                Measurement.Items.Add("Ounce")
            Case 4
                Measurement.Items.Add("Cups")
            Case 5
                Measurement.Items.Add("Pinch")
            Case 6
                Measurement.Items.Add("Quarts")
            Case 7
                Measurement.Items.Add("Grams")
            Case Else
                Measurement.Items.Add(Other)
        End Select

    End Sub

    Private Sub New_Yld_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles New_Yld.DoubleClick
        ' Cancelling the box returns an empty string, and Val("") is 0, so every converted amount
        ' becomes 0.
        New_Yld.Text = InputBox("Please define exactly how many people you are trying to serve.")
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Assigning Text raises TextChanged, which recomputes the converted list.
        New_Yld.Text = TrackBar1.Value
    End Sub

    Private Sub New_Yld_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles New_Yld.TextChanged
        Dim total As Object
        ' Converted is rebuilt from scratch so its indexes match Amount's.
        Converted.Items.Clear()
        For k = 0 To Amount.Items.Count - 1
            ' For example, 0.75 with an original yield of 4 and a new yield of 6 gives 0.75 * 6 /
            ' 4 = 1.125. An empty or zero original yield makes this a Double division by zero,
            ' giving Infinity or NaN rather than an error.
            total = ((Val(Amount.Items(k))) * (Val(New_Yld.Text))) / (Val(Orig_YLD.Text))
            Converted.Items.Add(total)
        Next k
        ' This keeps the slider in step with a typed yield, as far as its range goes. Setting Value
        ' from code does not raise Scroll, so this does not loop back into TrackBar1_Scroll.
        TrackBar1.Value = Math.Max(TrackBar1.Minimum, Math.Min(TrackBar1.Maximum, Val(New_Yld.Text)))
    End Sub

    Private Sub ExportRecipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportRecipe.Click
        On Error GoTo append
        Dim answer As String
        Dim responses As String

        ' A file is written only when Counter.full_active shows exactly "TRUE".
        If Counter.full_active.Text = "TRUE" Then

            Dim x As System.IO.StreamWriter
            Dim i, j As Integer
            Dim Dish_N As String
            Dim arrayOpt() As String

            Dish_N = InputBox("Please enter the name of this dish", "Dish Name", dishtitle_text.Text)
            ' An empty name, including a cancelled box, ends the export without writing.
            If Dish_N = "" Then Exit Sub
            ' The file name is the second piece after splitting on " : ", e.g. "Soup : Tomato :
            ' Hot" writes Tomato.txt; a name without " : " is taken whole.
            arrayOpt = Split(Dish_N, " : ")
            Pather = My.Application.Info.DirectoryPath & "\Recipes\Exports\" & arrayOpt(Math.Min(1, UBound(arrayOpt))) & ".txt"
            'Put the listboxes in files
            ' To write to files
            x = New System.IO.StreamWriter(Pather)
            x.WriteLine("Name of Dish: " & Dish_N)
            x.WriteLine("----------------------------------------------------------")
            x.WriteLine("Original Recipe Yield : " & Orig_YLD.Text)
            x.WriteLine("Original Recipe: ")
            For i = 0 To Amount.Items.Count - 1
                x.WriteLine("Ingredient Name: " & Item.Items(i) & ";     Amount : " & Amount.Items(i) & "  " & Measurement.Items(i))
            Next i
            x.WriteLine("----------------------------------------------------------")
            x.WriteLine("Converted Quantities Yielding : " & New_Yld.Text)
            x.WriteLine("Converted Recipe: ")
            ' If the yield was never changed, Converted is empty and this section lists no
            ' ingredients.
            For j = 0 To Converted.Items.Count - 1
                x.WriteLine("Ingredient Name: " & Item.Items(j) & ";     Amount : " & Converted.Items(j) & "  " & Measurement.Items(j))
            Next j
            x.WriteLine("----------------------------------------------------------")
            x.WriteLine("END OF CONVERSION.  DATE: " & Date.Now)
            x.Flush()
            x.Close()
            'to read files

            answer = MsgBox("This conversion information was saved to : " & Pather & ". Would you like to open it now?", vbYesNo, "Export completed successfully)")

            If answer = vbYes Then
                ' This opens the file with whatever program the system associates with .txt files.
                System.Diagnostics.Process.Start(Pather)
            Else
            End If
        Else
            MsgBox("I'm sorry this feature is only available in the full activated version of this application. To get your activation code, go to the Mix Master form in this application and click the button ''Activate Software''. An activation code will be returned to within 48 hours.", MsgBoxStyle.Information, "Locked Function!!!")
        End If


        ' This keeps normal flow from falling into the error handler.
        Exit Sub
append:
        Select Case Err.Number
            ' Recipes is created before Exports, so the parent exists first. The export is not
            ' resumed, so the user must export again. Choosing No creates nothing.
            Case 76
                Dim p_exists As Boolean = False
                Dim r1 As Boolean = False
                responses = MsgBox("An error # " & Err.Number & " has occurred. This is due to a folder not being created or has been moved. Please click yes to create the following neccessary folder(s):" & vbCrLf & vbCrLf & Pather & ". Clicking ''No'' will result in a cancellation of the export routine.", vbYesNo, "Create Missing Directory(ies)")
                If responses = vbYes Then
                    p_exists = My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\Recipes")
                    If p_exists = False Then
                        My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\Recipes")
                    End If
                    r1 = My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\Recipes\Exports")
                    If r1 = False Then
                        My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\Recipes\Exports")
                    End If
                    Exit Select
                End If
            Case Else
                MsgBox("An error number " & Err.Number & ". This means " & Err.Description & ". Path info = " & Pather)
        End Select

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' All four lists are cleared together so their indexes stay aligned; both yield fields
        ' keep their values.
        Item.Items.Clear()
        Amount.Items.Clear()
        Measurement.Items.Clear()
        Converted.Items.Clear()
    End Sub
End Class
