Imports System.Net.Mail
Imports System.Net
Imports System.IO

''' <summary>
''' Windows form for licensing: it collects a company name and license key, mails a license request,
''' checks the key's character pattern, and compares a typed activation code with one derived from
''' the key. On a match it records the result in a file under the Recipes folder and mails an
''' activation report.
''' </summary>
Public Class Activator

    ''' <summary>
    ''' Activation code that Calc_code derives from the last key passed to it. enter2code_Click
    ''' compares the user's entry with this value, so Calc_code must run before that comparison. The
    ''' field holds Nothing until Calc_code first runs.
    ''' </summary>
    Friend ACTIVE_CODE As String


    ''' <summary>
    ''' On load, both fields are filled from Counter's reg_comp and Active_code controls. The user
    ''' can replace either value by double-clicking the field.
    ''' </summary>
    Private Sub Activator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        companyname.Text = Counter.reg_comp.Text
        activecode.Text = Counter.Active_code.Text

    End Sub
    'Submit the license key to the program's license database
    Private Sub submit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submit.Click
        ' Any runtime error from here on jumps to the submit label, including the file write, the
        ' adapter scan and the SMTP send. That label reports Err.Number and Err.Description, and
        ' nothing done before the error is undone.
        On Error GoTo submit

        ' This local line break shadows the vbCrLf constant with the same value and is used for
        ' both the file and the mail body.
        Dim vbCrLf As String = Constants.vbCrLf
        ' The third argument True appends, so each submission adds another COMPANY / ACTIVATION
        ' KEY pair instead of replacing the file. If the Recipes folder is missing, the write
        ' fails into the handler. The write happens before the mail is sent, so a failed send
        ' still leaves the entry in the file.
        My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath + "\Recipes\registernfo.nfo", "COMPANY: " + companyname.Text + vbCrLf + "ACTIVATION KEY: " + activecode.Text, True)
        ' The bar shows full as soon as the file is written, before the adapter scan and the mail.
        ProgressBar1.Value = 100
        ' Slots 0 to 25 give room for 26 adapters. A machine with more adapters pushes i past the
        ' end, raising error 9 into the handler.
        Dim ipName(25) As String
        Dim ipAddress(25) As String
        Dim macAddress(25) As Object
        Dim i As Integer = 0

        ' i advances once for every adapter. An adapter with no DNS servers leaves its ipName and
        ' ipAddress slots as Nothing but still gets a MAC string.
        Dim nics() As System.Net.NetworkInformation.NetworkInterface = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
        For Each adapter As System.Net.NetworkInformation.NetworkInterface In nics
            Dim iProps As System.Net.NetworkInformation.IPInterfaceProperties = adapter.GetIPProperties()
            Dim addresses As System.Net.NetworkInformation.IPAddressCollection = iProps.DnsAddresses
            If addresses.Count > 0 Then
                ipName(i) = adapter.Description
                For Each address As System.Net.IPAddress In addresses
                    ' This is overwritten for each DNS server of the adapter, so only the last
                    ' address remains in the slot.
                    ipAddress(i) = "  DNS Servers ............................. : {0}" + address.ToString
                Next
            End If
            macAddress(i) = adapter.GetPhysicalAddress.ToString
            i += 1
        Next



        'sends to the main database
        Dim memo As New MailMessage()
        ' The body starts empty and is built by appending. The warning line goes in twice here and
        ' once more after the details.
        Dim STR As String = ""
        memo.Subject = "Application License Submission - requires attention..."
        memo.To.Add("licensing@vendor.example")
        memo.From = New MailAddress("mailer@vendor.example")
        ' The company name in the mail comes from Counter.reg_comp, while the file above uses this
        ' form's companyname field. The two differ if the user edited the field by double-click.
        Dim password As Object = Counter.reg_comp.Text
        Dim code As Object = activecode.Text
        STR = STR + vbCrLf + "MUST LOOKUP CLIENT OR FIND OUT IF THE PAID BEFORE SENDING ACTIVATION..."
        STR = STR + vbCrLf + "MUST LOOKUP CLIENT OR FIND OUT IF THE PAID BEFORE SENDING ACTIVATION..."
        STR += "--------------------------------------------------------------------------------"
        ' os, fullPC and pc are plain strings typed as Object. The & operator turns the memory
        ' counts from My.Computer.Info into text.
        Dim os As Object = "Platform: " + My.Computer.Info.OSPlatform + vbCrLf + " Version : " + My.Computer.Info.OSVersion + vbCrLf + " Full Name : " + My.Computer.Info.OSFullName
        Dim fullPC As Object = " Total Physical / Virtual Memory (Available): " & My.Computer.Info.TotalPhysicalMemory & "(" & My.Computer.Info.AvailablePhysicalMemory & ")" & " / " & My.Computer.Info.TotalVirtualMemory & "(" & My.Computer.Info.AvailableVirtualMemory
        Dim pc As Object = "PC User Name: " + My.User.Name + "   Computer Name : " + My.Computer.Name + vbCrLf + vbCrLf + " Date & time : " & Now & vbCrLf
        ' Both the License Key line and the Activation Key line print activecode.Text in this
        ' body.
        STR = STR + vbCrLf + "Application Title : " & My.Application.Info.ProductName & " v " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision & vbCrLf & vbCrLf & " Company Name: " & password & vbCrLf & "License Key: " & code & vbCrLf & "Activation Key: " & activecode.Text & vbCrLf & "Windows Information: " & os & "PC Detail: " & fullPC & vbCrLf & vbCrLf & pc & vbCrLf & " Detailed PC Location Information : " & vbCrLf
        STR = STR + vbCrLf + "MUST LOOKUP CLIENT OR FIND OUT IF THE PAID BEFORE SENDING ACTIVATION..."


        memo.Body = STR
        ' Send blocks the UI thread until the server answers or the client gives up. A failure
        ' goes to the handler and skips the success message.
        Dim smtp As New SmtpClient("smtp.vendor.example")
        smtp.EnableSsl = False
        smtp.Credentials = New NetworkCredential("mailer@vendor.example", "<SMTP_PASSWORD>")
        ' The string is turned into the Integer Port value by implicit conversion.
        smtp.Port = "5125"
        smtp.Send(memo)
        MsgBox("You have submitted your software (License: " + activecode.Text + "). Thank you." + vbCrLf + vbCrLf + "You should receive a response within 48 hours, as we have to verify some information, and what not...", MsgBoxStyle.Information, "Chef's Dream Activated")
        ' Exit Sub keeps the success path from falling through into the error message below.
        Exit Sub
submit:
        ' Err still holds the failing statement's number and text here. The advice about the
        ' internet connection is shown for every error, file errors included.
        MsgBox("An error occurred while Submitting / Activating your software. The error code is : " + Err.Number.ToString + "; This means : " + Err.Description + ". Check your internet connection and try again.", MsgBoxStyle.Information, "Error Occurred")

    End Sub
    'Validate script
    Friend Function check_validity(ByVal Lic_num As String)


        ' The key's shape and character pattern are checked, and the outcome is reported through
        ' LICENSE_PASS.Text ("TRUE" or "FALSE") instead of a return value. The function never
        ' assigns its result, so callers get Nothing. The key is split on ~ and must have at least
        ' seven parts; parts 1 to 6 are each compared character by character with the part
        ' processed before them.
        Dim myVal As String
        Dim j As Integer    'ascii value of the current piece of the octet
        Dim n As Integer    'ascii value of the matching piece of the previous octets
        Dim o As Integer    'index of the pieces in each octet
        Dim i As Integer    'index of the octet in the license number
        Dim temp As String   'string to hold the last added octets
        Dim reverse() As String   'pieces of the last added octets
        Dim working_octet As Boolean    'flag to denote true false
        ' The flags are indexed 0 to 6, one per key part, and the final test reads only 1 to 6.
        ' octetj holds the five character distances at indexes 1 to 5.
        Dim overall_octet_working(6) As Boolean
        Dim octetj(6) As Integer
        ' Each processed part is appended here in its dashed form. The last ten characters are
        ' therefore the previous part, which the next part is measured against.
        Dim overall_octet_temp As String = ""
        Dim pass_log As String = ""
        Dim CR As String = vbCrLf
        Dim op_status As String
        ' op_status records the last step reached, so the Case Else message can say where the
        ' failure happened.
        On Error GoTo errorz
        myVal = Lic_num
        ' Split keeps empty parts, so "a~~b" gives three parts. With fewer than seven parts,
        ' codes(i) fails with error 9 and the Case 9 message below is shown.
        Dim codes() As String = myVal.Split("~")
        op_status = "License number set. About to begin process of breakdown and validation,..."
        For i = 0 To 6
            op_status = "Inside for loop : (#" & i & "). Setting Octet_holder,..."
            Dim octet_holder As String = codes(i)
            op_status = "Holder set. Starting insertion process,... octet_holder : " & octet_holder
            ' Parts of one character or none are skipped. They are not appended to
            ' overall_octet_temp and their flag stays False, so the next part is compared with the
            ' part processed before them.
            If (octet_holder.Length > 1) Then
                ' The upper bound is fixed from the starting length. For "ABCDE" (length 5), k
                ' runs 0, 2, 4, 6, 8, and the holder grows "-ABCDE", "-A-BCDE", ... up to
                ' "-A-B-C-D-E", ten characters with a dash before each letter. That ten-character
                ' form is what the next part later reads back.
                For k = 0 To octet_holder.Length + 4 Step 2
                    op_status = "Insert loop count " & k & ". Length of octet_holder : " & octet_holder.Length
                    octet_holder = octet_holder.Insert(k, "-")
                    op_status = "New holder value : " & octet_holder & " going to next insertion,..."
                Next
            Else
                Continue For
            End If
            op_status = "Insertion completed. Setting Octet Split from Octet_holder variable,..."
            ' For "-A-B-C-D-E", Split gives "", "A", "B", "C", "D", "E". The letters therefore sit
            ' at indexes 1 to 5 and index 0 is empty, which is why the loops below start at 1.
            Dim Octet_split() As String = octet_holder.Split("-")
            op_status = "Octet Split set succesfully. Octet counter = " & i & " = " & octet_holder

            ' There is no Case 0, so part 0 is never tested itself. It is only stored so that part
            ' 1 has something to be measured against. Cases 1 to 6 each carry their own five
            ' expected distances.
            Select Case (i)
                Case 1
                    ' Right(..., 10) takes the previous part's dashed form, so reverse(1) to
                    ' reverse(5) are its five characters. Asc returns the character code of each
                    ' one-letter piece.
                    temp = (Strings.Right(overall_octet_temp, 10))
                    op_status = "Octet counter = " & i & " = " & octet_holder & ". (overall temp = " & temp & ")"
                    reverse = temp.Split("-")
                    For o = 1 To 5
                        j = Asc(Octet_split(o))
                        n = Asc(reverse(o))
                        ' Math.Abs ignores direction. With a previous part of "ABCDE" and this
                        ' part starting with "K", Asc gives 65 and 75, so octetj(1) = 10 whichever
                        ' is larger.
                        octetj(o) = Math.Abs(n - j)
                    Next
                    ' working_octet is reassigned at every position. After this loop it holds the
                    ' outcome at position 5, and that value is what gets stored for the part.
                    For o = 1 To 5
                        Select Case o
                            Case 1
                                ' Part 1 expects distances 10, 12, 3, 6 and 8 at positions 1 to 5.
                                ' With "ABCDE" before it, a first character of "K" meets the first
                                ' of these.
                                If octetj(1) = 10 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 2
                                If octetj(2) = 12 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 3
                                If octetj(3) = 3 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 4
                                If octetj(4) = 6 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 5
                                If octetj(5) = 8 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                        End Select
                    Next

                ' These are the same steps as case 1, measured against part 1, with expected
                ' distances 2, 4, 6, 10 and 8.
                Case 2
                    temp = (Strings.Right(overall_octet_temp, 10))
                    reverse = temp.Split("-")
                    For o = 1 To 5
                        j = Asc(Octet_split(o))
                        n = Asc(reverse(o))
                        octetj(o) = Math.Abs(n - j)
                    Next
                    For o = 1 To 5
                        Select Case o
                            Case 1
                                If octetj(1) = 2 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 2
                                If octetj(2) = 4 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 3
                                If octetj(3) = 6 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 4
                                If octetj(4) = 10 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 5
                                If octetj(5) = 8 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                        End Select
                    Next

                ' This case measures against part 2, with expected distances 6, 4, 3, 12 and 2.
                Case 3
                    temp = (Strings.Right(overall_octet_temp, 10))
                    reverse = temp.Split("-")
                    For o = 1 To 5
                        j = Asc(Octet_split(o))
                        n = Asc(reverse(o))
                        octetj(o) = Math.Abs(n - j)
                    Next
                    For o = 1 To 5
                        Select Case o
                            Case 1
                                If octetj(1) = 6 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 2
                                If octetj(2) = 4 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 3
                                If octetj(3) = 3 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 4
                                If octetj(4) = 12 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 5
                                If octetj(5) = 2 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                        End Select
                    Next

                ' This case measures against part 3, with expected distances 4, 5, 8, 10 and 6.
                Case 4
                    temp = (Strings.Right(overall_octet_temp, 10))
                    reverse = temp.Split("-")
                    For o = 1 To 5
                        j = Asc(Octet_split(o))
                        n = Asc(reverse(o))
                        octetj(o) = Math.Abs(n - j)
                    Next
                    For o = 1 To 5
                        Select Case o
                            Case 1
                                If octetj(1) = 4 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 2
                                If octetj(2) = 5 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 3
                                If octetj(3) = 8 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 4
                                If octetj(4) = 10 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 5
                                If octetj(5) = 6 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                        End Select
                    Next

                ' This case measures against part 4, with expected distances 8, 11, 6, 3 and 7.
                Case 5
                    temp = (Strings.Right(overall_octet_temp, 10))
                    reverse = temp.Split("-")
                    For o = 1 To 5
                        j = Asc(Octet_split(o))
                        n = Asc(reverse(o))
                        octetj(o) = Math.Abs(n - j)
                    Next
                    For o = 1 To 5
                        Select Case o
                            Case 1
                                If octetj(1) = 8 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 2
                                If octetj(2) = 11 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 3
                                If octetj(3) = 6 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 4
                                If octetj(4) = 3 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 5
                                If octetj(5) = 7 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                        End Select
                    Next

                ' This case measures against part 5, with expected distances 11, 4, 7, 6 and 10.
                Case 6
                    temp = (Strings.Right(overall_octet_temp, 10))
                    reverse = temp.Split("-")
                    For o = 1 To 5
                        j = Asc(Octet_split(o))
                        n = Asc(reverse(o))
                        octetj(o) = Math.Abs(n - j)
                    Next
                    For o = 1 To 5
                        Select Case o
                            Case 1
                                If octetj(1) = 11 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 2
                                If octetj(2) = 4 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 3
                                If octetj(3) = 7 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 4
                                If octetj(4) = 6 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                            Case 5
                                If octetj(5) = 10 Then
                                    working_octet = True
                                Else
                                    working_octet = False
                                End If
                        End Select
                    Next

            End Select

            ' working_octet is not reset between parts. For part 0, which has no case, it keeps
            ' whatever the earlier part or its initial False left.
            op_status = "Octet counter = " & i & " = " & octet_holder & ". setting overall_octet_working. License Valid status : " & working_octet
            ' The part is appended after its own test, so the next part compares with this one.
            overall_octet_temp = overall_octet_temp + octet_holder
            If (working_octet) Then
                ' Only a pass sets the flag; a failure leaves its initial False. Both branches log
                ' the same text, with the flag's current value.
                overall_octet_working(i) = True
                pass_log = pass_log & "(" & i & ") = " & overall_octet_working(i) & "; "
            Else
                pass_log = pass_log & "(" & i & ") = " & overall_octet_working(i) & "; "
            End If
            op_status = "Going to next octet in license #"
        Next
        'CHECK LICENSE OCTET RESULTS OF EACH OF THE 6 POSSIBLE (OF ANY LICENSE)
        If overall_octet_working(1) And overall_octet_working(2) And overall_octet_working(3) And overall_octet_working(4) And _
            overall_octet_working(5) And overall_octet_working(6) Then
            ' All six flags for parts 1 to 6 must be True, and And evaluates every operand. Part 0
            ' and any parts beyond index 6 play no role.
            LICENSE_PASS.Text = "TRUE"
        Else
            LICENSE_PASS.Text = "FALSE"
            ' A failure both sets FALSE and tells the user, so callers only need to test
            ' LICENSE_PASS.Text.
            MsgBox("Your license key is invalid. Reverting to demo mode,..." + CR + CR + "Please license your software properly. Contact admin@vendor.example if you receive this message erroneously and you have properly registered. Otherwise buy a license key and enter it exactly as received.", MsgBoxStyle.Critical, "Invalid License Key")

        End If
        ' Exit Function keeps the normal path out of the error block below.
        Exit Function
errorz:

        ' Error 9 is an array index out of range, such as from a key with fewer than seven parts.
        ' Other errors show op_status. LICENSE_PASS.Text is not changed on either path, so it
        ' keeps whatever value it held before this call.
        Select Case Err.Number
            Case 9
                MsgBox("An error # " & Err.Number & " has occurred. This means : " & Err.Description & ". The cause is an unregistered version and invalid license key. Please buy a license key in order to activate your software.", MsgBoxStyle.Information, "Invalid License Information")
            Case Else
                MsgBox("An error # " & Err.Number & " has occurred. This means : " & Err.Description & ". The cause is unknown. The error tracker states : " & op_status, MsgBoxStyle.Exclamation, "Error # " & Err.Number)
        End Select


    End Function

    'Validate script for decoding and for sending submission

    Private Sub enter2code_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enter2code.Click
        ' Activation runs in this order: check the key, ask for the mailed activation code, derive
        ' the expected code with Calc_code, and compare. On a match it saves the three values,
        ' hides this button, mails a report and closes the form. Any error, including one raised
        ' inside Calc_code, jumps to the enter2code label.
        On Error GoTo enter2code
        ' The result is read from LICENSE_PASS.Text, not from the return value. An invalid key has
        ' already shown its own message, so the Else branch below exits silently.
        check_validity(activecode.Text)
        'id we pass this we calculate the license def with scheme, then allow code check...
        If LICENSE_PASS.Text = "TRUE" Then
            ' Cancelling the box returns an empty string. ACTIVE_CODE always contains seven ~
            ' signs after Calc_code, so an empty entry never matches.
            Dim inputpass As String = InputBox("Make sure you enter it exactly as it was emailed to you. You can even paste it into this field.", "Case Sensitive Activation Code Entry", "", -1, -1)
            'Proceed in this calculate code scheme and do calculate
            Calc_code(activecode.Text)
            ' Calc_code, called just above, set ACTIVE_CODE from the same key text, so the
            ' expected code always belongs to the key currently in the field.
            If inputpass = ACTIVE_CODE Then

                Dim Writer As StreamWriter
                Dim path As String = My.Application.Info.DirectoryPath + "\Recipes\system_chefsdream.sys"
                ' File.CreateText replaces any existing file. The file ends up holding only the
                ' latest activation: the company from Counter.reg_comp, the license key and the
                ' accepted code, one per line.
                Writer = File.CreateText(path)

                Writer.WriteLine(Counter.reg_comp.Text)
                Writer.WriteLine(activecode.Text)
                Writer.WriteLine(inputpass)
                Writer.Flush()
                Writer.Close()
                ' The button is hidden right after the save. If the mail below fails, the
                ' activation is already on disk and the button is gone; the handler shows the
                ' error and the form stays open.
                enter2code.Visible = False
                On Error GoTo enter2code
                'Send the activation report



                Dim ipName(25) As String
                Dim ipAddress(25) As String
                Dim macAddress(25) As Object
                Dim i As Integer = 0
                Dim CR As String = vbCrLf
                ' This is the same adapter scan as in submit_Click, with the same 26-slot limit.
                Dim nics() As System.Net.NetworkInformation.NetworkInterface = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
                For Each adapter As System.Net.NetworkInformation.NetworkInterface In nics
                    Dim iProps As System.Net.NetworkInformation.IPInterfaceProperties = adapter.GetIPProperties()
                    Dim addresses As System.Net.NetworkInformation.IPAddressCollection = iProps.DnsAddresses
                    If addresses.Count > 0 Then
                        ipName(i) = adapter.Description
                        For Each address As System.Net.IPAddress In addresses
                            ipAddress(i) = "  DNS Servers ............................. : {0}" + address.ToString
                        Next
                    End If
                    macAddress(i) = adapter.GetPhysicalAddress.ToString
                    i += 1
                Next

                Dim memo As New MailMessage()
                memo.Subject = "Application Activation Report"
                memo.To.Add("licensing@vendor.example")

                memo.From = New MailAddress("mailer@vendor.example")
                Dim password As Object = Counter.reg_comp.Text
                Dim code As Object = activecode.Text
                Dim actcode As Object = inputpass
                Dim os As Object = "Platform: " + My.Computer.Info.OSPlatform + CR + " Version : " + My.Computer.Info.OSVersion + CR + " Full Name : " + My.Computer.Info.OSFullName
                Dim fullPC As Object = " Total Physical / Virtual Memory (Available): " & My.Computer.Info.TotalPhysicalMemory & "(" & My.Computer.Info.AvailablePhysicalMemory & ")" & " / " & My.Computer.Info.TotalVirtualMemory & "(" & My.Computer.Info.AvailableVirtualMemory
                Dim pc As Object = "PC User Name: " + My.User.Name + "   Computer Name : " + My.Computer.Name + CR + " Date & time : " & Now & CR
                ' The body repeats the submission layout, but Activation Key now shows the code
                ' the user typed.
                Dim STR As String = "Application Title : " & My.Application.Info.ProductName & " v " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision & CR & CR & " Company Name: " & password & CR & "License Key: " & code & CR & "Activation Key: " & actcode & CR & "Windows Information: " & os & "PC Detail: " & fullPC & CR & CR & pc & CR & " Detailed PC Location Information : " & CR & CR
                memo.Body = STR
                Dim smtp As New SmtpClient("smtp.vendor.example")
                smtp.EnableSsl = False
                smtp.Credentials = New NetworkCredential("mailer@vendor.example", "<SMTP_PASSWORD>")
                smtp.Port = "5125"
                smtp.Send(memo)
                MsgBox("Congratulations. You have successfully activated your software (License: xxxx). Thank you." + CR + CR + "Application will close now. Please reload to get all functions.", MsgBoxStyle.Information, "Chef's Dream Activated")
                ' Closing happens only after the mail has gone out, and the message asks the user
                ' to reload the program.
                Me.Close()

            Else
                ' For a wrong code nothing is written or sent, and the user can press the button
                ' again.
                MsgBox("Improper activation code.", MsgBoxStyle.Information, "INCORRECT")
                Exit Sub

            End If
        Else
            Exit Sub

        End If
        Exit Sub
enter2code:

        ' check_validity catches its own errors, so error 9 here comes from Calc_code indexing a
        ' key with fewer than seven parts, or from the adapter arrays. The short-key case can
        ' reach Calc_code when LICENSE_PASS still reads "TRUE" from an earlier check.
        Select Case Err.Number
            Case 9
                MsgBox("Invalid License Number!", MsgBoxStyle.Information, "Invalid License")
            Case Else
                MsgBox("An error occurred. Error #" & Err.Number & ". This means : " & Err.Description, MsgBoxStyle.Exclamation, "An error has occurred")
        End Select


    End Sub

    'Calculates the activation code for a license number
    Friend Function Calc_code(ByVal Lic_Num As String)
        ' The expected activation code is built from the first character of each of the first
        ' seven ~-separated parts, each followed by ~, and stored in ACTIVE_CODE; no return value
        ' is assigned. For "AB~CD~EF~GH~IJ~KL~MN" the result is "A~C~E~G~I~K~M~". There is no
        ' error handler, so errors reach the caller's handler.
        Dim i As Integer
        Dim def As String
        'Below splits input into array of numbers that were separated by ~ sign.
        Dim myVal As String = Lic_Num
        Dim codes() As String = myVal.Split("~")

        'Below holds logic of finding first char of each number

        For i = 0 To 6
            ' Left of an empty part gives an empty string, so that part adds only a ~. def starts
            ' as Nothing, which & treats as empty.
            def = def & Microsoft.VisualBasic.Strings.Left(codes(i), 1) & "~"
        Next
        ACTIVE_CODE = def

    End Function


    'opens a link to the official website
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The address is handed to the shell, which opens it in the default browser. No error
        ' handler is set here.
        System.Diagnostics.Process.Start("http://www.vendor.example")

    End Sub

    ''' <summary>
    ''' Double-clicking the key field prompts again until something non-empty is entered. Cancel
    ''' returns an empty string, so the loop ends only when a value is typed.
    ''' </summary>
    Private Sub activecode_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles activecode.DoubleClick
Label:
        activecode.Text = InputBox("Please enter the LICENSE KEY now.", "License Key Entry", "", -1, -1)
        If activecode.Text = "" Then
            GoTo Label

        End If

    End Sub

    Private Sub companyname_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles companyname.Click

    End Sub

    ''' <summary>
    ''' This is the same prompt loop for the company name. In this form the value feeds only the
    ''' registernfo.nfo entry, since both mails and the .sys file read Counter.reg_comp.
    ''' </summary>
    Private Sub companyname_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles companyname.DoubleClick
Label:
        companyname.Text = InputBox("Please enter the COMPANY NAME now.", "Company Name Entry", "", -1, -1)

        If companyname.Text = "" Then
            GoTo Label

        End If

    End Sub
End Class
