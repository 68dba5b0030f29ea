''' <summary>
''' A login window that collects a username and password, builds the shared credential variables
''' from them and passes control either to validation() or, for a new user whose confirmation
''' matches, to F_question. Hover handlers put per-control help text from F_msg into L_INFO_ICON,
''' and Timer1 swaps two status messages there. Timer2 dims the window to half opacity after a
''' period without activity. Mouse moves and key presses restore full opacity, and the shared
''' Opacity50 flag records whether the window is currently dimmed. The window has no standard
''' title-bar drag, so the mouse-down, move and up handlers drag it by its body.
''' </summary>
Public Class F_access

    Private Sub F_access_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Keeps the label's starting text so the form's hover handler can put it back after
        ' control hovers have overwritten it.
        last_access_disp = L_INFO_ICON.Text
        ' The first dim happens after 70 seconds. Timer2_Tick then switches to a far longer
        ' interval for every later dim.
        Timer2.Interval = 70000
        Timer2.Enabled = True
    End Sub

    Private Sub P_web_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub P_web_MouseHover1(ByVal sender As Object, ByVal e As System.EventArgs)
        P_web.Image = My.Resources.PersonalLoginHelpOver
        ' The help key is the form name plus the control name, for example "F_access P_reg". The
        ' late-bound sender.name needs Option Strict Off.
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub

    Private Sub P_web_MouseLeave1(ByVal sender As Object, ByVal e As System.EventArgs)
        P_web.Image = My.Resources.personalLoginHelpUp
        L_INFO_ICON.Text = ""
    End Sub

    Private Sub P_reg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_reg.Click

        Me.Hide()

        ' Records in the shared last_app that the licence form was opened from this window.
        last_app = "access"
        F_licence.Show()
        F_licence.Refresh()

    End Sub

    Private Sub P_reg_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_reg.MouseHover
        P_reg.Image = My.Resources.RegROver
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub

    Private Sub P_reg_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_reg.MouseLeave
        P_reg.Image = My.Resources.RegRUp
        L_INFO_ICON.Text = ""
    End Sub

    Private Sub P_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_exit.Click
        End
    End Sub

    Private Sub P_exit_MouseHover1(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_exit.MouseHover
        P_exit.Image = My.Resources.ExitLOver
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub

    Private Sub P_exit_MouseLeave1(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_exit.MouseLeave
        P_exit.Image = My.Resources.ExitLUp
        L_INFO_ICON.Text = ""
    End Sub

    Private Sub P_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_next.Click

        ' Username and password are joined with no separator, so user "ann" with password "abc"
        ' gives "annabc". enc then turns that string into web_user_pass.
        user_pass = T_user.Text & T_pass.Text
        master_pass = T_pass.Text
        web_user_pass = enc("ENCRYPTION_KEY", user_pass)

        ' A new user who has confirmed the password goes to F_question and returns before
        ' validation(). A mismatch clears the confirmation box and falls through to validation().
        If new_user Then

            If T_npass.Text = T_pass.Text Then
                Me.Hide()

                F_question.Show()
                F_question.Refresh()
                Exit Sub
            End If

            T_npass.Text = ""

        End If

        validation()

    End Sub

    Private Sub P_next_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_next.MouseHover
        P_next.Image = My.Resources.NextROver
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)

    End Sub

    Private Sub P_next_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_next.MouseLeave
        P_next.Image = My.Resources.NextRUp
    End Sub

    Private Sub T_pass_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_pass.KeyPress

        ' KeyAscii is a shared variable, so this handler writes back whatever value it holds after
        ' the checks below.
        KeyAscii = Asc(e.KeyChar)

        ' KeyPress fires before the character is added to the box, so this length is the old text.
        ' TextChanged then sets the final state; Enter adds none. NEXT shows from 3 characters.
        P_next.Visible = Len(T_pass.Text) > 2

        If KeyAscii = 13 Then
            ' Enter validates only when the username has more than two characters and a password
            ' exists. Unlike P_next_Click, this path never checks new_user or the confirmation
            ' box.
            If Len(T_user.Text) > 2 And Len(T_pass.Text) > 0 Then

                user_pass = T_user.Text & T_pass.Text
                master_pass = T_pass.Text
                web_user_pass = enc("ENCRYPTION_KEY", user_pass)


                validation()

            End If

        End If

        e.KeyChar = Chr(KeyAscii)
        ' A code of 0 marks the key as handled, which stops the character from reaching the box.
        If KeyAscii = 0 Then
            e.Handled = True
        End If

        ' A key press undims the window and turns Timer2 off, so dimming stays off until a mouse
        ' move over the form or the label turns it back on.
        If Opacity50 Then
            Me.Opacity = 1
            Me.Refresh()
            Opacity50 = False
            Timer2.Enabled = False
        End If


    End Sub

    Private Sub T_pass_MouseHover1(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_pass.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)

    End Sub

    Private Sub T_pass_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_pass.MouseLeave
        L_INFO_ICON.Text = ""

    End Sub

    Private Sub T_pass_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_pass.TextChanged
        ' This runs after each change and sets the final NEXT visibility from the real text
        ' length.
        P_next.Visible = Len(T_pass.Text) > 2
    End Sub

    Private Sub T_npass_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_npass.KeyPress

        KeyAscii = Asc(e.KeyChar)

        ' The length read here is the confirmation box's text before the new character is added.
        P_next.Visible = Len(T_npass.Text) > 2

        If KeyAscii = 13 Then
            ' On Enter, a matching confirmation goes straight to F_question without calling
            ' validation(), and a mismatch empties the box for another try.
            If T_npass.Text = T_pass.Text Then
                Me.Hide()

                F_question.Show()
                F_question.Refresh()

            Else
                T_npass.Text = ""
            End If

        End If

        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If

        If Opacity50 Then
            Me.Opacity = 1
            Me.Refresh()
            Opacity50 = False
            Timer2.Enabled = False
        End If

    End Sub

    Private Sub T_npass_MouseHover1(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_npass.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub

    Private Sub T_npass_MouseLeave1(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_npass.MouseLeave
        L_INFO_ICON.Text = ""
    End Sub

    Private Sub T_npass_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_npass.TextChanged

    End Sub

    Private Sub T_user_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_user.KeyPress


        KeyAscii = Asc(e.KeyChar)
        If KeyAscii = 13 Then

            ' Enter in the username box only moves focus to the password box and does no
            ' validation.
            T_pass.Focus()
        End If

        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If

        If Opacity50 Then
            Me.Opacity = 1
            Me.Refresh()
            Opacity50 = False
            Timer2.Enabled = False
        End If


    End Sub

    Private Sub T_user_MouseHover1(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_user.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub

    Private Sub T_user_MouseLeave1(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_user.MouseLeave
        L_INFO_ICON.Text = ""
    End Sub

    Private Sub P_npassw_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_npassw.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub

    Private Sub P_npassw_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_npassw.MouseLeave
        L_INFO_ICON.Text = ""
    End Sub

    Private Sub F_access_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Stores the grab point in client coordinates. The move handler compares each new pointer
        ' position against it.
        mouseX = e.X
        mouseY = e.Y
        mouseAct = True
        Me.Cursor = Cursors.NoMove2D
    End Sub

    Private Sub F_access_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover

        L_INFO_ICON.Text = last_access_disp

    End Sub

    Private Sub F_access_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        If mouseAct Then
            ' The window shifts by the pointer's offset from the grab point. With a grab at
            ' (100,50) and a move to (110,45), Left grows by 10 and Top drops by 5.
            Me.Left = Me.Left - (mouseX - e.X)
            Me.Top = Me.Top - (mouseY - e.Y)
        End If

        If Opacity50 Then
            Me.Opacity = 1
            Me.Refresh()
            Opacity50 = False
            Timer2.Enabled = False
        End If

        ' Any mouse movement over the form turns the dimming timer back on, including just after
        ' the block above turned it off.
        Timer2.Enabled = True


    End Sub

    Private Sub F_access_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        mouseAct = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub F_access_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move

    End Sub

    Private Sub F_access_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll

    End Sub

    Private Sub P_web_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_web.Click

        checkInternet()
        ' The InternetOn flag is read straight after checkInternet(), so that call must leave it
        ' current.
        If InternetOn = False Then
            L_INFO_ICON.Text = "No Internet Connection available"
        Else

            ' The help page opens through the system's default handler for the address. DoEvents
            ' lets the window repaint before the opacity is restored.
            Process.Start("http://www.product-help.example/help.html")
            Application.DoEvents()

            If Opacity50 Then
                Me.Opacity = 1
                Me.Refresh()
                Opacity50 = False
                Timer2.Enabled = False
            End If

            Timer2.Enabled = True
        End If
    End Sub

    Private Sub P_web_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_web.MouseHover

        P_web.Image = My.Resources.HelpLOver
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)

    End Sub

    Private Sub P_web_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_web.MouseLeave

        P_web.Image = My.Resources.HelpLUp
        ' The label gets a single space here, while the other leave handlers set it to an empty
        ' string.
        L_INFO_ICON.Text = " "

    End Sub

    Private Sub L_INFO_ICON_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_INFO_ICON.Click

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The first tick uses the designer interval, and every later tick comes 5 seconds apart.
        Timer1.Interval = 5000
        ' The match is on the exact text. Any other label content, such as hover help, is replaced
        ' by the unregistered message.
        If L_INFO_ICON.Text = "You are currently an unregistered user.  " & vbCrLf & "Click on REGISTRATION to update your licence" Then
            L_INFO_ICON.Text = "Welcome to WelsaNor Personal." & vbCrLf & "Please enter your Username and Password. " & vbCrLf & "Then click NEXT to access your data"
        Else
            L_INFO_ICON.Text = "You are currently an unregistered user.  " & vbCrLf & "Click on REGISTRATION to update your licence"
        End If

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' DoEvents lets the half-opacity repaint happen before the flag is set and the timer is
        ' turned off.
        Me.Opacity = 0.5
        Application.DoEvents()
        Opacity50 = True

        Me.Timer2.Enabled = False
        ' 700000 ms is about 11.7 minutes, and it applies to each later dim after the timer is
        ' turned back on.
        Me.Timer2.Interval = 700000
        Me.Refresh()

    End Sub

    Private Sub T_user_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_user.TextChanged

    End Sub

    Private Sub L_INFO_ICON_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L_INFO_ICON.MouseMove
        ' Moving the pointer over the label does not raise the form's MouseMove, so this handler
        ' repeats the undim and re-arm steps.
        If Opacity50 Then
            Me.Opacity = 1
            Me.Refresh()
            Opacity50 = False
            Timer2.Enabled = False
        End If
        Me.Timer2.Enabled = True
    End Sub

End Class
