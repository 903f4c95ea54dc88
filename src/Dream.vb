' Checks at load time that a Recipes folder and a system_chefsdream.sys file exist next to the
' executable. Verified and ALL_QUESTIONS record those checks, or the CE form is shown instead.
' Show_Off then counts DisplayTime down on each tick. Once it passes zero, the two flags decide
' whether Counter opens or a registration message appears.
Imports System.ComponentModel
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Public Class Dream
    ''' <summary>
    ''' Set only when the Recipes folder exists; Show_Off_Tick needs both this and ALL_QUESTIONS
    ''' before opening Counter.
    ''' </summary>
    Private Verified As Boolean = False
    ''' <summary>
    ''' Set only when both the folder and system_chefsdream.sys exist.
    ''' </summary>
    Private ALL_QUESTIONS As Boolean = False
    Delegate Sub SetTextCallback(ByVal text As String)
    Public receivingUdpClient As UdpClient
    Public receivingTCPClient As TcpClient
    Public RemoteIpEndPoint As New IPEndPoint(IPAddress.Any, 0)
    Public ThreadReceive As System.Threading.Thread
    Public Resize_coords

    Private Sub Dream_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ProgressBar1.Value = 35
        My.Application.DoEvents()
        Dim result As String
        On Error GoTo DirCheck_Err
        ' The Boolean is stored in the label as the text "True" or "False", so the test below
        ' compares strings.
        Recipe_Loc.Text = My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\Recipes") 'Checks if the directory exists, returns a bool
        Status.Text = "Status: Checking Recipe Directory Existance..."
        If Recipe_Loc.Text = "True" Then
            FileCHK.Text = "Directory Status : Existed"
            Status.Text = "Status: Directory Pass..."
            My.Application.DoEvents()
            ' The label now holds the path, which Recipe_Loc_Click shows when clicked.
            Recipe_Loc.Text = My.Application.Info.DirectoryPath & "\Recipes(\Exports)"
            Rec_Bad.Visible = False
            rec_good.Visible = True
            Verified = True
            result = My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\Recipes\system_chefsdream.sys")
            If result = True Then
                ALL_QUESTIONS = True
                ProgressBar1.Value = 100
                Exit Sub
            Else
                FileCHK.Text = "Directory Status : Failed. Configuration Editor Routine"
                Rec_Bad.Visible = True
                ' Stopping the timer here means neither Counter nor the registration message
                ' appears while CE is open.
                Show_Off.Enabled = False
                CE.Show()
            End If
        Else
            CE.Show()
            My.Application.DoEvents()

        End If
        Exit Sub
DirCheck_Err:
        ' Error number 5 gets its own message and every other error gets a generic one; both end
        ' the load.
        If Err.Number = 5 Then
            MsgBox("An error # " & CStr(Err.Number) & " has occurred. This means : " & Err.Description & ". The cause is FILE DENIED.")
            Exit Sub
        Else
            MsgBox("An error # " & CStr(Err.Number) & " has occurred. This means : " & Err.Description & ". The cause is unknown.")
            Exit Sub
        End If
    End Sub

    Private Sub Recipe_Loc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Recipe_Loc.Click
        MsgBox(Recipe_Loc.Text)
    End Sub


    Private Sub Show_Off_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Show_Off.Tick
        ' The label text is converted to a number, decremented and written back, so it drops by
        ' one on each tick.
        DisplayTime.Text -= 1
        If DisplayTime.Text < "0" Then
            ' If either flag is False, only the message is shown and the timer stops.
            If Verified = True And ALL_QUESTIONS = True Then
                Show_Off.Enabled = False
                ProgressBar1.Value = 100
                Counter.Show()

            Else
                MsgBox("Unverified copy of software ~ New Install / Beta test? Please enter your registration information in the configuration editor")
                Show_Off.Enabled = False
            End If
        End If
    End Sub
End Class
