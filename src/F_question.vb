''' <summary>
''' A form where the user picks a memorable question from a fixed list and types its answer, then
''' commits with Enter in the answer box or with the NEXT image. Picking a question stores its text
''' in fav_line, and committing stores the typed answer in fav_ans. If cgQuestion is "yes", both
''' values are encrypted with passwd, saved and reloaded, and F_data is shown. Otherwise, if
''' password_validation_fail is "YES", validate_question runs. If neither holds, new files are
''' written and F_qanswer is filled in for confirmation. Hover handlers show help text from F_msg,
''' and the mouse handlers let the user drag the form.
''' </summary>
Public Class F_question
    Private Sub F_question_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The item text, not its index, goes into fav_line, so rewording an entry changes the
        ' question text that gets stored.
        ListBox1.Items.Add("Mother maiden name")
        ListBox1.Items.Add("Place of birth")
        ListBox1.Items.Add("Date of birth")
        ListBox1.Items.Add("Name of first pet")
        ListBox1.Items.Add("First school")
        ListBox1.Items.Add("Actor - song or tv program")
        ListBox1.Items.Add("Holiday place")
        ListBox1.Items.Add("Hobby")
        ListBox1.Items.Add("Best quality")
        ListBox1.Items.Add("Lucky number/colour")
        ListBox1.Items.Add("Just a phrase")

    End Sub
    Private Sub ListBox1_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles ListBox1.MouseHover

        ' Help text is looked up by form name plus control name, for example "F_question
        ' ListBox1".
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)

    End Sub
    Private Sub ListBox1_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles ListBox1.MouseLeave

        L_INFO_ICON.Text = ""

    End Sub
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        ' The answer box is shown only once a question has been picked.
        T_sec_ans.Visible = True
        fav_line = ListBox1.Items(ListBox1.SelectedIndex)
        T_sec_ans.Focus()

    End Sub
    Private Sub P_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        End

    End Sub
    Private Sub T_sec_ans_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_sec_ans.KeyPress

        ' Code 13 is carriage return, so only the Enter key commits; other keys type into the box
        ' as normal.
        KeyAscii = Asc(e.KeyChar)

        If KeyAscii = 13 Then

            ' The steps below match P_enter_Click_1 step for step, so any change has to be made in
            ' both places.
            fav_ans = T_sec_ans.Text

            ' String comparisons here are case-sensitive, so only exactly "yes" takes this branch.
            If cgQuestion = "yes" Then

                ' Slots 3 and 4 must be filled before save_par_file so the saved file holds them;
                ' load_data then reads the saved data back.
                print_data(3) = enc(passwd, fav_line)
                print_data(4) = enc(passwd, fav_ans)
                save_par_file()
                load_data()
                f_preference_last_prog = ""
                BACK_TRASP()
                F_data.T_data.Enabled = True
                F_data.T_data.BringToFront()
                F_data.T_data.Focus()
                pc_show()
                Me.Hide()
                F_data.T_data.Show()
                ' The flag is reset so that a later commit takes the other branch.
                cgQuestion = "no"

            Else

                ' Only the exact upper-case "YES" sends the answer to validate_question.
                If password_validation_fail = "YES" Then
                    Call validate_question()
                Else
                    write_TO_new_CONTROL()
                    write_new_par_file()
                    ' Pending window messages are processed after the file writes and before the
                    ' forms switch.
                    Application.DoEvents()
                    ' This form is recorded as the previous step; the other branch clears this
                    ' value to "".
                    f_preference_last_prog = "question"

                    F_qanswer.L_user.Text = F_access.T_user.Text
                    ' The mask is a fixed string and does not show the password's length.
                    F_qanswer.L_password.Text = "***************"
                    F_qanswer.L_1.Text = fav_line
                    F_qanswer.L_2.Text = fav_ans
                    F_qanswer.P_enter.Visible = True
                    Me.Hide()
                    F_qanswer.Show()

                End If

            End If

        End If

    End Sub
    Private Sub P_exit_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_exit.Click

        End

    End Sub
    Private Sub P_enter_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_enter.Click

        ' NEXT before a question is chosen saves and checks nothing.
        If ListBox1.SelectedIndex < 0 Then
            L_INFO_ICON.Text = F_msg(Me.Name & " ListBox1")
            Exit Sub
        End If
        ' fav_line was already set when the list selection changed; only the answer is read here.
        fav_ans = T_sec_ans.Text

        If cgQuestion = "yes" Then

            print_data(3) = enc(passwd, fav_line)
            print_data(4) = enc(passwd, fav_ans)
            save_par_file()
            load_data()
            f_preference_last_prog = ""
            BACK_TRASP()
            F_data.T_data.Enabled = True
            F_data.T_data.BringToFront()
            F_data.T_data.Focus()
            pc_show()
            Me.Hide()
            F_data.T_data.Show()
            cgQuestion = "no"

        Else

            If password_validation_fail = "YES" Then
                Call validate_question()
            Else
                write_TO_new_CONTROL()
                write_new_par_file()
                Application.DoEvents()
                f_preference_last_prog = "question"

                F_qanswer.L_user.Text = F_access.T_user.Text
                F_qanswer.L_password.Text = "***************"
                F_qanswer.L_1.Text = fav_line
                F_qanswer.L_2.Text = fav_ans
                F_qanswer.P_enter.Visible = True
                Me.Hide()
                F_qanswer.Show()

            End If

        End If

    End Sub
    Private Sub P_exit_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles P_exit.MouseHover

        ' Hover swaps in the "Over" image, and MouseLeave restores the "Up" image.
        P_exit.Image = My.Resources.PersonalMemorableExitOver
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)

    End Sub
    Private Sub P_exit_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles P_exit.MouseLeave

        P_exit.Image = My.Resources.PersonalMemorableExitUp
        L_INFO_ICON.Text = " "

    End Sub
    Private Sub P_enter_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles P_enter.MouseHover

        P_enter.Image = My.Resources.PersonalMemorableNextOver
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)

    End Sub
    Private Sub P_enter_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles P_enter.MouseLeave

        P_enter.Image = My.Resources.PersonalMemorableNextUp1
        L_INFO_ICON.Text = " "

    End Sub
    Private Sub T_sec_ans_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles T_sec_ans.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub
    Private Sub T_sec_ans_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles T_sec_ans.MouseLeave

        L_INFO_ICON.Text = " "

    End Sub
    Private Sub F_question_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        ' The grab point is in client coordinates. If the form is grabbed at X=50 and the mouse
        ' moves to X=60, MouseMove raises Left by 10, so the grab point stays under the cursor.
        mouseX = e.X
        mouseY = e.Y
        mouseAct = True
        Cursor = Cursors.NoMove2D

    End Sub
    Private Sub F_question_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If mouseAct Then
            Me.Left = Me.Left - (mouseX - e.X)
            Me.Top = Me.Top - (mouseY - e.Y)
        End If
    End Sub
    Private Sub F_question_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp

        ' Clearing mouseAct stops MouseMove from moving the form.
        mouseAct = False
        Cursor = Cursors.Default

    End Sub
    Private Sub T_sec_ans_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_sec_ans.TextChanged

    End Sub

End Class
