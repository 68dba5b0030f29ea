''' <summary>
''' Confirms a pending action named by the shared action_todo string. Proceed runs the matching
''' routine (move, delete, pda or uploadweb). Cancel either returns to F_Action or ends the program.
''' Timer1 also returns to F_Action. The mouse handlers share mouseX, mouseY and mouseAct so the
''' form can be dragged by its body. The hover handlers swap the button images and the caption in
''' L_INFO_ICON.
''' </summary>
Public Class F_action_c

    Private Sub P_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_exit.Click
        ' This matches the text exactly, including the leading space, and ends the application
        ' whatever action_todo holds.
        If L_go.Text = " folder creation error" Then
            End
        End If

        ' A length over two means one of the action names is pending. That action is cleared and
        ' L_go is reset before F_Action is shown again. Otherwise the program ends.
        If Len(action_todo) > 2 Then
            action_todo = ""
            L_go.ForeColor = Color.Blue
            L_go.Visible = False
            Me.Hide()
            F_Action.Show()
        Else
            End
        End If


    End Sub
    ''' <summary>
    ''' An empty or unrecognised action_todo matches no branch, so nothing runs and the form stays
    ''' open.
    ''' </summary>
    Private Sub P_enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_enter.Click
        If action_todo = "move" Then
            move_folder()
        End If
        If action_todo = "delete" Then
            delete_prog()
        End If
        If action_todo = "pda" Then
            pda_file()
        End If
        If action_todo = "uploadweb" Then
            upload_web_data()
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer first makes it fire once per enable.
        Timer1.Enabled = False

        Me.Hide()
        F_Action.Show()
    End Sub


    Private Sub F_action_c_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub P_enter_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_enter.MouseHover

        P_enter.Image = My.Resources.PersonalWarningAcceptOver1
        L_INFO_ICON.Text = "Proceed"

    End Sub


    Private Sub P_enter_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_enter.MouseLeave


        P_enter.Image = My.Resources.PersonalWarningAcceptUp1

        L_INFO_ICON.Text = ""

    End Sub


    Private Sub P_exit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_exit.MouseHover

        P_exit.Image = My.Resources.PersonalWarningCancelOver1
        L_INFO_ICON.Text = "Cancel"


    End Sub


    Private Sub P_exit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_exit.MouseLeave
        P_exit.Image = My.Resources.PersonalWarningCancelUp1
        L_INFO_ICON.Text = ""


    End Sub

    Private Sub L1_mess_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles L1_mess.Click

    End Sub

    Private Sub FolderBrowserDialog1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles FolderBrowserDialog1.Disposed

    End Sub
    Private Sub F_action_c_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
        ' The grab point is stored in form client coordinates.
        mouseX = e.X
        mouseY = e.Y
        mouseAct = True
        Me.Cursor = Cursors.NoMove2D

    End Sub

    Private Sub F_action_c_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If mouseAct = True Then
            ' For example, with a grab at X=50 and the mouse moving to e.X=60, Left -= -10 moves
            ' the form right by 10, so the cursor keeps its offset.
            Me.Left -= mouseX - e.X
            Me.Top -= mouseY - e.Y
        End If
    End Sub
    Private Sub F_action_c_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseUp
        mouseAct = False
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk

    End Sub

End Class
