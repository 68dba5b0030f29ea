''' <summary>
''' A small draggable panel with two picture buttons that route the user onward. P_enter calls
''' load_data, BACK_TRASP and pc_show, then hands focus to F_data.T_data, hides this form and sets
''' cgQuestion to "no". P_exit sets cgQuestion to "yes" and shows F_question instead. Hovering over
''' either button or over the labels shows the F_msg text for that control in L_INFO_ICON, and
''' leaving clears it. The mouse down, move and up handlers drag the form through the mouseX, mouseY
''' and mouseAct values.
''' </summary>
Public Class F_qanswer
    Private Sub P_enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub P_enter_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_enter.Click
        load_data()
        BACK_TRASP()
        ' T_data must be enabled before Focus is called, because a disabled control cannot take
        ' the focus.
        F_data.T_data.Enabled = True
        F_data.T_data.BringToFront()
        F_data.T_data.Focus()
        pc_show()
        Me.Hide()
        ' The two buttons write opposite values to cgQuestion, so it records which way the user
        ' left this form.
        cgQuestion = "no"
    End Sub


    Private Sub F_qanswer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub P_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_exit.Click
        cgQuestion = "yes"
        F_question.Show()
        Me.Hide()
    End Sub

    Private Sub P_enter_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_enter.MouseHover
        ' Each button swaps between its "Over" image on hover and its "Up" image on leave.
        P_enter.Image = My.Resources.PersonaInfoNextOver
        ' The message key is the form's Name, a space, then the control's name. For a form named
        ' F_qanswer this gives "F_qanswer P_enter". sender is typed as Object, so .name is
        ' resolved late, at run time.
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub
    Private Sub P_enter_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_enter.MouseLeave
        P_enter.Image = My.Resources.PersonaInfoNextUp
        L_INFO_ICON.Text = " "
    End Sub
    Private Sub L_1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_1.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub
    Private Sub L_1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_1.MouseLeave
        L_INFO_ICON.Text = " "
    End Sub
    Private Sub L_2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_2.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub
    Private Sub L_2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_2.MouseLeave
        L_INFO_ICON.Text = " "
    End Sub
    Private Sub L_password_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_password.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub
    Private Sub L_password_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_password.MouseLeave
        L_INFO_ICON.Text = " "
    End Sub
    Private Sub L_user_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_user.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub
    Private Sub L_user_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_user.MouseLeave
        L_INFO_ICON.Text = " "
    End Sub
    Private Sub P_exit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_exit.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
        P_exit.Image = My.Resources.PersonaInfoEditOver
    End Sub
    Private Sub P_exit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_exit.MouseLeave
        L_INFO_ICON.Text = " "
        P_exit.Image = My.Resources.PersonaInfoEditUp

    End Sub
    Private Sub F_qanswer_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Stores the grab point in client coordinates so that later moves keep it under the
        ' cursor.
        mouseX = e.X
        mouseY = e.Y
        mouseAct = True
        Me.Cursor = Cursors.NoMove2D
    End Sub

    Private Sub F_qanswer_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If mouseAct = True Then
            ' Grabbed at X=50 and moved to X=58, this gives Left -= (50 - 58), so the form shifts
            ' right by 8. The cursor is then back near client X=50.
            Me.Left -= (mouseX - e.X)
            Me.Top -= (mouseY - e.Y)
        End If
    End Sub

    Private Sub F_qanswer_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' Clearing mouseAct ends the drag, so later moves no longer shift the form.
        mouseAct = False
        Me.Cursor = Cursors.Default

    End Sub
End Class
