' Emails a recipe, a shopping list or a conversion table to a contact picked from a saved list. On
' load, the form reads contacts from EmailList.eml into Contacts_List. It then fills Email_Body
' from whichever form the caption of ref_form names, and sets NFOValidity to a pass or fail
' status. NFOValidity_TextChanged turns on the Send button only when that status reads as passed,
' so a successful load must come before a send. SendEmail_Click splits the chosen contact into
' name and address, picks a subject from the same caption, puts a header in front of the body and
' sends it over SMTP with SSL.
Imports System.IO
Imports System.Net
Imports System.Net.Mail
Imports System.Net.NetworkInformation
Public Class Emailer

    ''' <summary>
    ''' Runs when the form opens and prepares everything SendEmail_Click relies on: the contact
    ''' entries and the body text it mails.
    ''' </summary>
    Private Sub Emailer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The contact file sits under the application folder, one contact per line, written as
        ' name;email, because SendEmail_Click splits the chosen entry on the semicolon.
        Dim specified_pathway As String = My.Application.Info.DirectoryPath & "\Recipes\Exports\EmailList.eml"
        Dim objStreamReader As StreamReader
        Dim strline As String
        Dim content_count As Integer


        Dim content_holder As String = ""
        Dim vbEOL As String = Chr(13) + Chr(10)

        ' Any error from here on, such as an unreadable contact file, jumps to Err_Control, which
        ' shows it and ends the load early, so Email_Body stays empty and Send is not enabled
        ' here.
        On Error GoTo Err_Control
        ' A missing file is not an error; the contact list just stays empty.
        If My.Computer.FileSystem.FileExists(specified_pathway) Then

            objStreamReader = New StreamReader(specified_pathway)

            Do
                strline = objStreamReader.ReadLine()
                ' ReadLine returns Nothing at the end of the file, and VB treats Nothing as equal
                ' to an empty string, so this skips both blank lines and the final read while Loop
                ' Until stops only at the true end.
                If strline <> vbNullString Then

                    Contacts_List.Items.Add(strline)

                End If
            Loop Until strline Is Nothing
            objStreamReader.Close()

        Else
        End If
        ' The caption of ref_form picks the content source; a caption that matches no case leaves
        ' Email_Body empty and NFOValidity unchanged.
        Select Case ref_form.Text
            Case "Recipe Viewer"
                SendNFO.Text = "Detailed Recipe Instructions"
                ' Nothing compares equal to an empty string here, so an empty recipe box takes the
                ' failure branch.
                If Recipe_View.Recipe.Text <> Nothing Then
                    content_holder = Recipe_View.Recipe.Text
                    Email_Body.Text = content_holder
                    NFOValidity.Text = "Item passed inspection..."
                    ' DoEvents lets pending window messages, such as repainting the new text, run
                    ' before the handler goes on.
                    My.Application.DoEvents()

                Else
                    ' This text differs from the pass text, so NFOValidity_TextChanged does not
                    ' enable Send.
                    NFOValidity.Text = "Failed because Recipe box is blank...."
                    Email_Body.Text = "Please exit this form and then double-click a recipe from the dish categories above on the Recipe View Area. This will display the recipe in the box at the bottom of the Recipe Viewing form"


                End If
            Case "Custom Shopping List"
                SendNFO.Text = "Custom List Contents"
                If Custom_List.ItemList.Items.Count > 0 Then
                    ' Each item is followed by CR LF, so the items eggs and milk give eggs CR LF
                    ' milk CR LF, ending with a trailing line break.
                    For content_count = 0 To Custom_List.ItemList.Items.Count - 1
                        content_holder = content_holder & Custom_List.ItemList.Items(content_count) & vbEOL

                    Next
                    Email_Body.Text = content_holder
                    NFOValidity.Text = "Item passed inspection..."
                    My.Application.DoEvents()
                Else
                    NFOValidity.Text = "Failed because list is blank...."
                    Email_Body.Text = "Please exit this form and then make sure you have entries in the Custom List Area. Add any item you need to your list and if this is a common list, you can Export to a file and import it later."


                End If
            Case "Shopping List Manager"
                SendNFO.Text = "Ingredients List"
                If Shopping_List.Ingred_list.Items.Count > 0 Then
                    ' This is the same join as the custom list: one ingredient per line, with the
                    ' trailing CR LF included.
                    For content_count = 0 To Shopping_List.Ingred_list.Items.Count - 1
                        content_holder = content_holder & Shopping_List.Ingred_list.Items(content_count) & vbEOL

                    Next
                    Email_Body.Text = content_holder
                    NFOValidity.Text = "Item passed inspection..."
                    My.Application.DoEvents()

                Else
                    NFOValidity.Text = "Failed because list is blank...."
                    Email_Body.Text = "Please exit this form and then select a dish to extract the ingredients for. Select the dish by double-clicking the item in the list then hit scan to extract. once completed, then click ''Email List''"
                End If
            Case "Equivalency Chart"
                SendNFO.Text = "All Equivalents"
                ' The chart is fixed text, so this case always passes and sets the status before
                ' the body is built.
                NFOValidity.Text = "Item passed inspection..."
                content_holder = ""
                content_holder = "1 GALLON = 128 Oz = 3.785 Liters = 16 Cups = 8 Pints = 4 Quarts" & vbEOL
                content_holder = content_holder & "16 Oz = 2 Cups = 1 Pint" & vbEOL
                content_holder = content_holder & "32 Oz = 4 Cups = 2 Pints = 1 quart" & vbEOL
                content_holder = content_holder & "1 Oz = 2 TBSP" & vbEOL
                content_holder = content_holder & "8 TBSP = 1/2 CUP" & vbEOL
                content_holder = content_holder & "1 TBSP = 3 TSP" & vbEOL
                content_holder = content_holder & "1 Pinch = 1/16 TSP" & vbEOL
                content_holder = content_holder & "1 Dash = 1/8 TSP" & vbEOL
                content_holder = content_holder & "1 Smidegeon = 1/32 TSP" & vbEOL
                content_holder = content_holder & "1 Fifth = 750 mL" & vbEOL
                content_holder = content_holder & "1 Liter = 1.057 quarts = 1000 mL" & vbEOL
                content_holder = content_holder & "5 Fifths = 1 gallon" & vbEOL
                content_holder = content_holder & "Avoirdupois Ounce = 28.349 grams ~ Common" & vbEOL
                content_holder = content_holder & "Troy Ounce = 31.103 grams ~ Gold" & vbEOL
                content_holder = content_holder & "1 fluid OZ = 1 dry Oz" & vbEOL
                content_holder = content_holder & "---------------------------------" & vbEOL
                content_holder = content_holder & "Fractional Equivalents" & vbEOL
                content_holder = content_holder & "1/32 = 0.03125" & vbEOL
                content_holder = content_holder & "1/16 = 0.06250" & vbEOL
                content_holder = content_holder & "1/12 = 0.08330" & vbEOL
                content_holder = content_holder & "1/9 = 0.11111" & vbEOL
                content_holder = content_holder & "1/8 = 0.12500" & vbEOL
                content_holder = content_holder & "1/7 = 0.14286" & vbEOL
                content_holder = content_holder & "1/6 = 0.16667" & vbEOL
                content_holder = content_holder & "1/5 = 0.20000" & vbEOL
                content_holder = content_holder & "1/4 = 0.25000" & vbEOL
                content_holder = content_holder & "1/3 = 0.33333" & vbEOL
                content_holder = content_holder & "1/2 = 0.50000" & vbEOL
                content_holder = content_holder & "2/3 = 0.66667" & vbEOL
                content_holder = content_holder & "3/4 = 0.75000" & vbEOL
                content_holder = content_holder & "1 small garlic clove = 1/2 teaspoon minced garlic = 1/8 teaspoon garlic powder = 1/4 teaspoon garlic juice = 1/2 teaspoon garlic salt" & vbEOL
                content_holder = content_holder & "1 medium garlic clove = 1 teaspoon minced garlic = 1/4 teaspoon garlic powder" & vbEOL
                content_holder = content_holder & "1 large garlic clove = 2 teaspoons minced garlic = 1/2 teaspoon garlic powder" & vbEOL
                content_holder = content_holder & "1 extra-large garlic clove = 1 tablespoon minced garlic" & vbEOL
                content_holder = content_holder & "1 medium vanilla bean = 2 TSP vanilla extract" & vbEOL
                ' The closing rule line has no CR LF after it, so this body, unlike the list
                ' bodies, ends without a line break.
                content_holder = content_holder & "---------------------------------"
                Email_Body.Text = content_holder
                My.Application.DoEvents()
        End Select
        Exit Sub

Err_Control:
        MsgBox("An error # " & Err.Number & " has occurred. This means " & Err.Description)


    End Sub
    ''' <summary>
    ''' Sends Email_Body to the contact chosen in Contacts_List. The text before the first semicolon
    ''' becomes the name, and the text after it, up to any second semicolon, becomes the address.
    ''' With nothing chosen, full_email stays unset and the failure shows up at mail_msg.To.Add,
    ''' which routes to Err_Control.
    ''' </summary>
    Private Sub SendEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendEmail.Click

        Dim full_name, full_email As String

        Dim multi_field() As String
        Dim Full_Field As String
        On Error GoTo Err_Control
        If Contacts_List.Text <> vbNullString Then
            Full_Field = Contacts_List.Text
            multi_field = Split(Full_Field, ";")
            full_name = multi_field(0)
            full_email = multi_field(1)
        Else
        End If

        On Error GoTo Err_Control

        Dim vbEOL As String = Chr(13) + Chr(10)
        Dim adapter As NetworkInterface
        ' Each array has indices 0 to 25, one slot per adapter, so a 27th adapter raises error 9
        ' at the indexed assignment.
        Dim description(25), network_info(25) As String, PhysicalAddress(25) As Object
        Dim i As Integer = 0
        Dim adapters As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()
        For Each adapter In adapters
            Dim properties As IPInterfaceProperties = adapter.GetIPProperties()
            Dim dnsAddresses As IPAddressCollection = properties.DnsAddresses
            If dnsAddresses.Count > 0 Then
                description(i) = adapter.Description
                ' network_info(i) is overwritten for each DNS address, so it keeps only the last
                ' address for that adapter.
                For Each address As IPAddress In dnsAddresses
                    network_info(i) = "  DNS Servers ............................. : {0}" + address.ToString
                Next
            End If
            ' PhysicalAddress is filled for every adapter, while description and network_info stay
            ' empty for adapters with no DNS servers.
            PhysicalAddress(i) = adapter.GetPhysicalAddress().ToString()
            i += 1
        Next

        Dim mail_msg As New MailMessage()
        Dim contents As String = ""
        Dim title_line As String = ""
        ' The subject follows the same caption test as Emailer_Load; an unmatched caption leaves
        ' Subject empty.
        Select Case ref_form.Text
            Case "Recipe Viewer"
                mail_msg.Subject = "Recipe & Directions"
            Case "Custom Shopping List"
                mail_msg.Subject = "Custom Shopping List"
            Case "Shopping List Manager"
                mail_msg.Subject = "Recipe Ingredients"
            Case "Equivalency Chart"
                mail_msg.Subject = "Equivalency Chart"
        End Select

        mail_msg.To.Add(full_email)
        mail_msg.From = New MailAddress("emailer@mailservice.example")
        Dim userid, livekey As Object
        ' These read text from controls on the Counter form.
        userid = Counter.reg_comp.Text
        livekey = Counter.Active_code.Text
        contents = contents & "---------------------------------------"
        ' The header gives the product name and the four version parts joined by dots; for
        ' example, Major 1, Minor 2, Build 3 and Revision 4 give v 1.2.3.4. A blank line follows,
        ' and then the body.
        contents = contents & vbEOL & "Application Title : " & My.Application.Info.ProductName & " v " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision & vbEOL & vbEOL & "Emailed Shopping List - from (emailer@mailservice.example)-----------------" & vbEOL
        contents = contents + Email_Body.Text
        mail_msg.Body = contents
        Dim mailclient As SmtpClient = New SmtpClient("smtp.mailservice.example")


        mailclient.EnableSsl = True
        ' The password comes from the MailservicePassword key in the configuration file's
        ' appSettings; if that key is absent, AppSettings returns Nothing.
        mailclient.Credentials = New System.Net.NetworkCredential("emailer@mailservice.example", System.Configuration.ConfigurationManager.AppSettings("MailservicePassword"))
        ' VB converts this string to the Integer port implicitly.
        mailclient.Port = "5125"
        ' Send blocks until the server accepts the message or throws, and a throw lands in
        ' Err_Control.
        mailclient.Send(mail_msg)

        ' This confirmation appears only after Send returns without error.
        MsgBox("You have sent an email to the email address : " + full_email + ". This is referring to : " + full_name + "'s email address. It should be arriving within 1 to 10 minutes from ''emailer@mailservice.example''. Please check your junk box if neccessary.", vbOKOnly, "Email Sent")
        Exit Sub
Err_Control:
        Dim err_value As Integer
        ' Err.Number is captured before the message boxes run, and those boxes also read Err
        ' directly.
        err_value = Err.Number
        ' Errors 5 and 9 (a contact without ";") get a message about the contact format. Every
        ' other error is reported as a connection problem.
        If err_value = 5 Or err_value = 9 Then
            MsgBox("An error occurred while sending your the information to your email. The error code is : " & Err.Number & "; This means : " & Err.Description & ". This usually occurs while the application is splitting up the contact name and contact email. If you just typed an email address in, please use the ''Email List Manager'' on the ''Shopping List Manager'' form to create your contacts.", vbInformation, "Error " & Err.Number & "Occurred")
        Else
            MsgBox("An error occurred while sending your the information to your email. The error code is : " & Err.Number & "; This means : " & Err.Description & ". Check your internet connection and try again.", vbInformation, "Error " & Err.Number & "Occurred")
        End If
    End Sub

    ''' <summary>
    ''' Enables Send when the status exactly equals the pass text; this handler never disables the
    ''' button.
    ''' </summary>
    Private Sub NFOValidity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NFOValidity.TextChanged
        If NFOValidity.Text = "Item passed inspection..." Then
            SendEmail.Enabled = True

        End If

    End Sub
End Class
