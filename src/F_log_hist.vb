''' <summary>
''' Form whose back button hides it and shows F_preference, swapping the button image on hover and
''' leave and setting F_preference's info label. Dragging the form body moves the window: MouseDown
''' records the grab point in mouseX, mouseY and sets mouseAct, MouseMove acts only while it is set,
''' and MouseUp clears it.
''' </summary>
Public Class F_log_hist

    Private Sub F_log_hist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub P_enter_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_enter.Click
        Me.Hide()
        F_preference.Visible = True
    End Sub

    Private Sub P_enter_MouseHover1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_enter.MouseHover
        P_enter.Image = My.Resources.OptionsHistoryBackOver
        ' The label text comes from F_msg with a key joining this form's Name and the sender's
        ' name, "F_log_hist P_enter"; MouseLeave passes the same key.
        F_preference.L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub

    Private Sub P_enter_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_enter.MouseLeave
        P_enter.Image = My.Resources.OptionsHistoryBackUp
        F_preference.L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub

    Private Sub DG_audit_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_audit.CellContentClick

    End Sub

    Private Sub F_log_hist_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        mouseX = e.X
        mouseY = e.Y
        mouseAct = True
        Cursor = Cursors.NoMove2D
    End Sub

    Private Sub F_log_hist_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If mouseAct Then
            ' The grab point stays under the cursor: grabbed at X 10 and now at X 15, Left grows
            ' by 5.
            Left = Left - (mouseX - e.X)
            Top = Top - (mouseY - e.Y)
        End If
    End Sub

    Private Sub F_log_hist_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        mouseAct = False
        Cursor = Cursors.Default
    End Sub
End Class
