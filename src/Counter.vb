Imports System.IO
''' <summary>
''' Main screen. It shows the registration from Recipes\system_chefsdream.sys (line 1 company, line
''' 2 license key, line 3 activation code) and opens the other forms. ACTIVE2 and full_active keep
''' their designer text, "Sit Time:" and "FALSE" (demo), unless the key and the code pass
''' Activator's own checks.
''' </summary>
Public Class Counter

    Private Sub Counter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo Load_Err
        Dim sys_lines() As String = File.ReadAllLines(My.Application.Info.DirectoryPath & "\Recipes\system_chefsdream.sys")
        reg_comp.Text = sys_lines(0)
        Active_code.Text = sys_lines(1)
        If sys_lines.Length > 2 Then
            Activator.check_validity(sys_lines(1))
            If Activator.LICENSE_PASS.Text = "TRUE" Then
                Activator.Calc_code(sys_lines(1))
                If Activator.ACTIVE_CODE = sys_lines(2) Then
                    ACTIVE2.Text = "Activated"
                    full_active.Text = "TRUE"
                End If
            End If
        End If
        Exit Sub
Load_Err:
        MsgBox("An error # " & Err.Number & " has occurred. This means " & Err.Description)
    End Sub

    Private Sub Mix_Master_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mix_Master.Click
        Mixer.Show()
    End Sub

    Private Sub Recipe_Viewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Recipe_Viewer.Click
        Recipe_View.Show()
    End Sub

    ''' <summary>
    ''' With Shop_Make checked, a Recipe_View of its own fills Shopping_List while it loads and
    ''' then closes itself, so an open Recipe Viewer stays as it is. An open Shopping_List is closed
    ''' first so that a fresh one is filled.
    ''' </summary>
    Private Sub Shopping_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shopping.Click
        Dim list_maker As New Recipe_View
        If Shopping_List.Visible Then Shopping_List.Close()
        list_maker.Shop_Make.Checked = True
        list_maker.Show()
    End Sub

    Private Sub Equiv_Chart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Equiv_Chart.Click
        Emailer.ref_form.Text = "Equivalency Chart"
        My.Application.DoEvents()
        Emailer.Show()
    End Sub

    Private Sub About_Box_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About_Box.Click
        About.Show()
    End Sub
End Class
