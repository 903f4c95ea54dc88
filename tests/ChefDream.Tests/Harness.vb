Imports System.IO
Imports System.Reflection

''' <summary>
''' What the tests share: a fresh Recipes folder beside the program for each test, fresh default
''' form instances, and a person's answers to the MsgBox and InputBox dialogs the program opens.
''' </summary>
Public MustInherit Class FormTest

    Protected Shared ReadOnly AppDir As String = My.Application.Info.DirectoryPath
    Protected Shared ReadOnly RecipesDir As String = Path.Combine(AppDir, "Recipes")
    Protected Shared ReadOnly ExportsDir As String = Path.Combine(RecipesDir, "Exports")
    Protected Shared ReadOnly SysFile As String = Path.Combine(RecipesDir, "system_chefsdream.sys")
    Protected Shared ReadOnly StubsDir As String = Path.GetFullPath(Path.Combine(AppDir, "..", "..", "..", "..", "..", "stubs"))
    Private Shared ReadOnly MailDir As String = Path.Combine(StubsDir, ".run", "mail")
    Private Shared OldMail As New HashSet(Of String)
    Private Shared ReadOnly StartLog As String = Path.Combine(StubsDir, ".run", "started.log")
    Private Shared OldStarts As Integer

    ''' <summary>"title: text" of each dialog answered since the last call to Answer.</summary>
    Protected Shared Seen As New List(Of String)
    Private Shared ReadOnly Pending As New Queue(Of String)
    Private Shared WithEvents Ticker As New Timer With {.Interval = 40}

    <SetUp>
    Public Sub FreshRecipes()
        If Directory.Exists(RecipesDir) Then Directory.Delete(RecipesDir, True)
        Directory.CreateDirectory(ExportsDir)
        Directory.CreateDirectory(MailDir)
        OldMail = New HashSet(Of String)(Directory.GetFiles(MailDir))
        OldStarts = If(File.Exists(StartLog), File.ReadAllLines(StartLog).Length, 0)
        Answer()
    End Sub

    <TearDown>
    Public Sub CloseForms()
        Ticker.Stop()
        ' Setting a default instance to Nothing disposes it, so the next use makes a new one.
        For Each p As PropertyInfo In My.Forms.GetType().GetProperties()
            p.SetValue(My.Forms, Nothing)
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Queues the replies for the next dialogs, one each, in order: a button's text for a message
    ''' box ("OK", "Yes", "No", "Cancel"), the text to type for an input box or the path for a file
    ''' dialog, or Nothing to cancel an input box or a file dialog. A dialog with no reply left is
    ''' cancelled.
    ''' </summary>
    Protected Shared Sub Answer(ParamArray replies() As String)
        Seen.Clear()
        Pending.Clear()
        For Each r As String In replies
            Pending.Enqueue(r)
        Next
        Ticker.Start()
    End Sub

    Private Shared Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse f.Disposing OrElse f.IsDisposed OrElse Not f.Visible Then Continue For
            Dim reply As String = If(Pending.Count > 0, Pending.Dequeue(), Nothing)
            ' An input box has a TextBox; a file dialog has the file name in its one editable ComboBox.
            Dim box As Control = f.Controls.OfType(Of TextBox)().FirstOrDefault()
            If box Is Nothing Then box = f.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
            Dim field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If field IsNot Nothing Then
                Seen.Add(f.Text & ": " & CStr(field.GetValue(f)))
            Else
                Seen.Add(f.Text & ": " & String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
            End If
            If box IsNot Nothing Then
                If reply IsNot Nothing Then box.Text = reply
                reply = If(reply Is Nothing, "Cancel", If(TypeOf box Is TextBox, "OK", "Open"))
            End If
            Dim button As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = reply)
            If button Is Nothing Then button = f.Controls.OfType(Of Button)().Last()
            button.PerformClick()
        Next
    End Sub

    ''' <summary>The text of the last dialog answered, or "" when none was.</summary>
    Protected Shared Function LastSeen() As String
        Return If(Seen.Count = 0, "", Seen(Seen.Count - 1))
    End Function

    ''' <summary>The messages the mail stand-in received during this test, as received.</summary>
    Protected Shared Function ReceivedMail() As String()
        Return Directory.GetFiles(MailDir, "*.eml").Where(Function(f) Not OldMail.Contains(f)).OrderBy(Function(f) f).Select(Function(f) File.ReadAllText(f)).ToArray()
    End Function

    Protected Const Dashes As String = "--------------------------------------------"

    ''' <summary>
    ''' One recipe record in the layout the program reads (see README): the title line with its
    ''' 8-character prefix, ten header lines, the ingredients, the directions, the picture block
    ''' and the saved line with its closing dashes.
    ''' </summary>
    Protected Shared Function Record(ByVal name As String, ByVal picture1 As String, ParamArray ingredients() As String) As String()
        Dim lines As New List(Of String) From {"Recipe: " & name}
        For i As Integer = 1 To 10
            lines.Add("Header line " & i)
        Next
        lines.Add("INGREDIENTS :  ")
        lines.AddRange(ingredients)
        lines.AddRange({Dashes, "DIRECTIONS : ", "Cook " & name & " slowly.", Dashes, "ATTACHED PICTURE:", picture1, "Double-click to set picture 2"})
        lines.AddRange({Dashes, "This recipe was saved on 12/01/2026", Dashes})
        Return lines.ToArray()
    End Function

    ''' <summary>Writes a category file: its two header lines, then the records.</summary>
    Protected Shared Sub WriteCategory(ByVal fileName As String, ParamArray records()() As String)
        Dim lines As New List(Of String) From {"TEST RECIPE BOOKLET", "----------------------------------------"}
        For Each r As String() In records
            lines.AddRange(r)
        Next
        File.WriteAllLines(Path.Combine(RecipesDir, fileName), lines)
    End Sub

    ''' <summary>The lines the Calculator and Wordpad stand-ins recorded during this test.</summary>
    Protected Shared Function StartedStandIns() As String()
        If Not File.Exists(StartLog) Then Return New String() {}
        Return File.ReadAllLines(StartLog).Skip(OldStarts).ToArray()
    End Function

    ''' <summary>Runs the action with the mail stand-in stopped, then starts it again.</summary>
    Protected Shared Sub WithoutMailServer(ByVal action As Action)
        Dim server As Process = Process.GetProcessById(CInt(File.ReadAllText(Path.Combine(StubsDir, ".run", "smtp.pid"))))
        server.Kill()
        server.WaitForExit()
        Try
            action()
        Finally
            Dim setup As New ProcessStartInfo("bash", "'" & Path.Combine(StubsDir, "setup") & "' start") With {.UseShellExecute = False}
            Process.Start(setup).WaitForExit()
        End Try
    End Sub

    ''' <summary>Shows a form as the program does and lets its Load run.</summary>
    Protected Shared Sub Open(ByVal f As Form)
        f.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>Writes a two-line (demo) registration and opens the main screen on it.</summary>
    Protected Shared Sub OpenCounter()
        File.WriteAllLines(SysFile, {"Test Kitchen", "KEY-1"})
        Open(Counter)
    End Sub

    Protected Shared Sub Click(ByVal b As Button)
        b.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Raises a control's event (Click, DoubleClick, Scroll) as a person's mouse would.</summary>
    Protected Shared Sub Raise(ByVal c As Control, ByVal eventName As String)
        c.GetType().GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Lets the program run until the condition holds, or fails after the given time.</summary>
    Protected Shared Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10)
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > until Then Assert.Fail("Timed out waiting")
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Protected Shared Function IsOpen(ByVal name As String) As Boolean
        Return Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Name = name AndAlso f.Visible)
    End Function

    ''' <summary>Sets the activated state the way the jobs describe it; no key is made.</summary>
    Protected Shared Sub Activated()
        Counter.ACTIVE2.Text = "Activated"
        Counter.full_active.Text = "TRUE"
    End Sub

    Protected Shared Function Items(ByVal list As ListControl) As String()
        Dim source As IList = If(TypeOf list Is ListBox, CType(CType(list, ListBox).Items, IList), CType(CType(list, ComboBox).Items, IList))
        Return source.Cast(Of Object)().Select(Function(o) CStr(o)).ToArray()
    End Function
End Class
