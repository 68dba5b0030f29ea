''' <summary>
''' Lets the user choose which outputs are active (online, PDA, WAP) and whether the program should
''' lock until the next day or until a chosen date. Each choice is stored as the string "True" or
''' "False", encrypted into print_data slots 260 to 265 and saved. While the user edits, the
''' checkbox handlers already toggle indicator labels on F_Action as a live preview. Clicking
''' P_enter repeats that sync, sets F_data's icons and hands control back to the rest of the
''' program. A date picked in MonthCalendar1 is held in pref_date between events and is only written
''' out on P_enter. Hover handlers fill L_INFO_ICON with help text, and the form's own mouse
''' handlers let the window be dragged by its background.
''' </summary>
Public Class F_preference

    Private Sub CB_Day_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Day.CheckedChanged

    End Sub
    Private Sub F_preference_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click

    End Sub

    Private Sub F_preference_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub


    ''' <summary>
    ''' Checking "lock until date" pins the calendar panel at a fixed spot (top 140, left 64) and
    ''' shows it. Unchecking hides it and puts the caption back to the bare text without a date.
    ''' pref_date itself is left as it was, so the last picked date still reaches slot 265 on
    ''' P_enter.
    ''' </summary>
    Private Sub CB_date_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_date.CheckStateChanged
        If CB_date.Checked = True Then
            P_calendar.Top = 140
            P_calendar.Left = 64
            P_calendar.Visible = True
            MonthCalendar1.Visible = True
        Else
            MonthCalendar1.Visible = False
            P_calendar.Visible = False
            CB_date.Text = "Lock program until"

        End If

    End Sub

    Private Sub CB_Day_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Day.CheckStateChanged

    End Sub

    Private Sub P_enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_enter.Click
        ' Every flag is reset to "False" first, so a box unchecked since the last save is written
        ' as "False" rather than keeping its old value.
        pref_online = "False"
        pref_pda = "False"
        pref_wap = "False"
        pref_next_day = "False"
        pref_next_date = "False"

        If CB_online.Checked = True Then
            pref_online = "True"
        End If
        If CB_PDa.Checked = True Then
            pref_pda = "True"
        End If
        If CB_WAP.Checked = True Then
            pref_wap = "True"
        End If
        ' The uplink indicator follows the same rule as the CB_online and CB_WAP handlers: it is
        ' shown if either output is on.
        If (pref_online = "True") Or (pref_wap = "True") Then
            F_Action.L_uplink.Visible = True
        Else
            F_Action.L_uplink.Visible = False
        End If

        F_Action.L_pda_move.Visible = (pref_pda = "True")

        If CB_Day.Checked = True Then
            pref_next_day = "True"
        End If
        ' Date locking wins over day locking. If both boxes are ticked, pref_next_day is forced
        ' back to "False", so at most one lock mode is saved as "True".
        If CB_date.Checked = True Then
            pref_next_date = "True"
            pref_next_day = "False"
        End If
        ' Slots 260 to 265 keep a fixed order: online, PDA, WAP, next day, next date, date. Every
        ' value goes through enc with the same key. pref_date is saved even when date locking is
        ' off.
        print_data(260) = enc("<ENCRYPTION_KEY>", pref_online)
        print_data(261) = enc("<ENCRYPTION_KEY>", pref_pda)
        print_data(262) = enc("<ENCRYPTION_KEY>", pref_wap)
        print_data(263) = enc("<ENCRYPTION_KEY>", pref_next_day)
        print_data(264) = enc("<ENCRYPTION_KEY>", pref_next_date)
        print_data(265) = enc("<ENCRYPTION_KEY>", pref_date)

        ' The parameters are saved before F_data is shown, so the file already holds the new
        ' choices by the time the other windows react.
        save_par_file()
        F_data.Show()

        ' The indicators on F_data and F_Action are set again from the final flags. This covers
        ' any preview change made by the checkbox handlers that wasn't confirmed.
        F_data.Pi_web.Visible = (pref_online = "True")
        F_data.Pi_WAP.Visible = (pref_wap = "True")
        If (pref_online = "True") Or (pref_wap = "True") Then
            F_Action.L_uplink.Visible = True
        Else
            F_Action.L_uplink.Visible = False
        End If

        F_Action.L_pda_move.Visible = (pref_pda = "True")
        F_data.Pi_PDA.Visible = (pref_pda = "True")
        ' Only when the window was opened with f_preference_last_prog set to "question" is the
        ' data saved and reloaded. The marker is then cleared so the next visit skips this step.
        If f_preference_last_prog = "question" Then
            save_data()
            load_data()
            f_preference_last_prog = ""
        End If
        ' The form is only hidden, not closed, so its checkbox states remain for the next time it
        ' is shown.
        Me.Hide()
        BACK_TRASP()
        pc_show()
        Exit Sub
    End Sub

    Private Sub P_history_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_history.Click
        Me.Hide()

        F_log_hist.Visible = True
        Exit Sub

    End Sub

    Private Sub MonthCalendar1_DateChanged_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged
        ' Fires whenever the selection changes, so pref_date always holds the latest start day as
        ' "dd MMM yyyy" text, for example day 5 written as "05".
        pref_date = Format$(MonthCalendar1.SelectionStart.Date, "dd MMM yyyy")
        ' The stored text is parsed back with CDate under the current culture and formatted again
        ' for the checkbox caption.
        CB_date.Text = "Lock program until " + Format$(CDate(pref_date), "dd MMM yyyy")
        Exit Sub

    End Sub

    Private Sub P_history_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_history.MouseHover
        P_history.Image = My.Resources.PersonalOptionsHistoryOver
        ' Help text is looked up by the form name, a space and the hovered control's name. The
        ' same pattern is used by the other hover handlers.
        L_INFO_ICON.Text = F_msg(Me.Name + " " & sender.name)
    End Sub


    Private Sub P_history_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_history.MouseLeave
        P_history.Image = My.Resources.PersonalOptionsHistoryUp
        L_INFO_ICON.Text = ""
    End Sub
    Private Sub P_enter_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_enter.MouseHover
        P_enter.Image = My.Resources.PersonalOptionsBackOver
        L_INFO_ICON.Text = F_msg(Me.Name + " " & sender.name)
    End Sub


    Private Sub P_enter_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_enter.MouseLeave
        P_enter.Image = My.Resources.PersonalOptionsBackUp
        L_INFO_ICON.Text = ""
    End Sub


    Private Sub L_INFO_ICON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_INFO_ICON.Click

    End Sub

    Private Sub P_util_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_util.Click
        Me.Hide()
        F_Action.Show()
        Exit Sub

    End Sub

    Private Sub P_util_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_util.MouseHover
        P_util.Image = My.Resources.PersonalOptionsUtilsOver
        L_INFO_ICON.Text = F_msg(Me.Name + " " & sender.name)
    End Sub


    Private Sub P_util_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_util.MouseLeave
        P_util.Image = My.Resources.PersonalOptionsUtilsUp
        L_INFO_ICON.Text = ""

    End Sub

    ''' <summary>
    ''' A completed pick closes the calendar. DateChanged has already stored the date by then.
    ''' </summary>
    Private Sub MonthCalendar1_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        MonthCalendar1.Visible = False
        P_calendar.Visible = False
        Exit Sub

    End Sub

    Private Sub CB_date_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_date.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name + " " & sender.name)

        Exit Sub

    End Sub

    Private Sub CB_Day_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CB_Day.MouseClick

    End Sub
    Private Sub CB_Day_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Day.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name + " " & sender.name)

    End Sub

    Private Sub CB_Day_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Day.MouseLeave
        L_INFO_ICON.Text = " "
        Exit Sub

    End Sub

    Private Sub CB_date_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_date.MouseLeave
        L_INFO_ICON.Text = " "
        Exit Sub

    End Sub


    Private Sub CB_online_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_online.CheckStateChanged

    End Sub

    Private Sub CB_online_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_online.Click

    End Sub

    Private Sub CB_online_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_online.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name + " " & sender.name)

    End Sub

    Private Sub CB_online_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_online.MouseLeave
        L_INFO_ICON.Text = " "
        Exit Sub

    End Sub

    Private Sub CB_PDa_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_PDa.CheckStateChanged
        ' Live preview only. The PDA indicator on F_Action follows the box at once, but nothing is
        ' saved until P_enter.
        If CB_PDa.Checked = True Then
            F_Action.L_pda_move.Visible = True
        Else
            F_Action.L_pda_move.Visible = False

        End If

    End Sub

    Private Sub CB_PDa_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_PDa.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name + " " & sender.name)

    End Sub

    Private Sub CB_WAP_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_WAP.CheckStateChanged
        ' Checks both boxes, not just this one, so unticking WAP keeps the uplink indicator
        ' visible while online is still ticked.
        If (CB_online.Checked = True) Or (CB_WAP.Checked = True) Then
            F_Action.L_uplink.Visible = True
        Else
            F_Action.L_uplink.Visible = False

        End If

    End Sub

    Private Sub CB_WAP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_WAP.Click

    End Sub

    Private Sub CB_WAP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_WAP.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name + " " & sender.name)
        Exit Sub

    End Sub

    Private Sub CB_WAP_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_WAP.MouseLeave
        L_INFO_ICON.Text = " "
        Exit Sub

    End Sub

    Private Sub MonthCalendar1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthCalendar1.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name + " " & sender.name)
        Exit Sub

    End Sub

    Private Sub MonthCalendar1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthCalendar1.MouseLeave
        L_INFO_ICON.Text = " "
        Exit Sub

    End Sub
    Private Sub CB_date_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_date.CheckedChanged

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub LinkLabelONTHEGO_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelONTHEGO.LinkClicked
        checkInternet()
        ' If InternetOn is false after checkInternet runs, a notice is shown and the browser is
        ' never started.
        If Not InternetOn Then L_INFO_ICON.Text = "No Internet Connection available" : Exit Sub
        System.Diagnostics.Process.Start("http://www.vendor.example/products/on_the_go.html")
        Application.DoEvents()
        Exit Sub
    End Sub

    Private Sub CB_online_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_online.CheckedChanged
        ' Mirrors the WAP handler so both boxes apply the same either-one rule to the uplink
        ' indicator.
        If (CB_online.Checked = True) Or (CB_WAP.Checked = True) Then
            F_Action.L_uplink.Visible = True
        Else
            F_Action.L_uplink.Visible = False

        End If

    End Sub


    Private Sub F_preference_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' The cursor's position inside the form is recorded when the button goes down. mouseAct
        ' marks that a drag is in progress until MouseUp.
        mouseX = e.X
        mouseY = e.Y
        mouseAct = True
        Me.Cursor = Cursors.NoMove2D
    End Sub

    Private Sub F_preference_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        L_INFO_ICON.Text = "Use the free 'copy to USB/memory stick' service to make a copy of the data "
    End Sub

    Private Sub F_preference_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If mouseAct Then
            ' Moves the form by how far the cursor moved from the grab point. For example, if
            ' mouseX is 50 and e.X is 60, Left increases by 10, so the grabbed point stays under
            ' the pointer.
            Me.Left = Me.Left - (mouseX - e.X)
            Me.Top = Me.Top - (mouseY - e.Y)
        End If
    End Sub

    Private Sub F_preference_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' Ends the drag, so later mouse moves without a pressed button no longer shift the window.
        mouseAct = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseHover
        L_INFO_ICON.Text = "WelsaNor On The Go services "

    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        ' Leaving the picture brings back the same text the form's own hover handler shows, rather
        ' than clearing the label.
        L_INFO_ICON.Text = "Use the free 'copy to USB/memory stick' service to make a copy of the data "

    End Sub

    Private Sub LinkLabelONTHEGO_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabelONTHEGO.MouseHover

    End Sub
End Class
