''' <summary>
''' An action menu: each action handler sets up which labels and input box F_action_c shows, stores
''' the chosen operation in action_todo, hides this form and shows F_action_c. The upload and PDA
''' actions also call save_data before switching, and both they and help first call checkInternet or
''' read a data file. The hover and leave handlers swap each control's image between its over and up
''' resources and fill or clear the L_INFO_ICON tip. The mouse handlers share mouseX, mouseY and
''' mouseAct to let the user drag the window by its body.
''' </summary>
Public Class F_Action
    Dim fontbold As Font = New Font("Microsoft Sans Serif", 11, FontStyle.Bold)
    Dim fontnobold As Font = New Font("Microsoft Sans Serif", 11, FontStyle.Regular)
    Private Sub F_Action_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The delete option is offered only when licence_ok is False; with a valid licence the
        ' label stays hidden.
        L_delete.Visible = Not (licence_ok)
    End Sub
    Private Sub FolderBrowserDialog1_HelpRequest(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub L_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_delete.Click
        F_action_c.L_security.Visible = False
        F_action_c.T_pda_sec.Visible = False
        F_action_c.L2_mess.Visible = False
        ' Delete hides the security label, code box and second message so that only the red
        ' warning remains on F_action_c.
        F_action_c.L_go.Text = "Only press 'ACCEPT' if you really you want" & vbCrLf & "remove all (WelsaNor) data "
        F_action_c.L_go.ForeColor = Color.Red
        F_action_c.L_go.Visible = True
        ' action_todo is shared state recording which operation is pending; the same string values
        ' are tested in P_enter_Click, so the spellings must stay in step.
        action_todo = "delete"
        Me.Hide()
        F_action_c.Show()
    End Sub
    Private Sub L_move_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_move.Click
        F_action_c.L_go.Text = "Load your USB pen or Memory card"
        F_action_c.L_go.ForeColor = Color.Blue
        F_action_c.L_go.Visible = True
        action_todo = "move"
        F_action_c.L_security.Visible = False
        F_action_c.T_pda_sec.Visible = False
        F_action_c.L2_mess.Visible = False
        F_action_c.Show()
        Me.Hide()
        ' Refresh repaints F_action_c at once so the blue prompt is drawn before this handler
        ' returns.
        F_action_c.Refresh()
    End Sub
    Private Sub P_enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (action_todo = "move") Then move_folder()
        If (action_todo = "delete") Then delete_prog()
    End Sub

    Private Sub L_uplink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_uplink.Click
        checkInternet()
        ' checkInternet is expected to set InternetOn; when it is False the tip shows the message
        ' and nothing else changes, so this form stays visible.
        If InternetOn = False Then
            L_INFO_ICON.Text = "No Internet Connection available"
            Exit Sub
        End If
        If (security_id = "000000") Then
            ' Format gives seconds, hours and minutes as six digits; at 14:05:37 this yields
            ' "371405". The code is created once and then kept in security_id for later uploads.
            security_id = Format(Now, "ssHHmm") ' present time: seconds, hours, minutes
        End If

        F_action_c.L1_mess.Text = ""
        F_action_c.L2_mess.Text = "Your Identity code over the internet is"
        F_action_c.L_security.Text = security_id
        F_action_c.L2_mess.Visible = True
        F_action_c.L_security.Visible = True
        F_action_c.L1_mess.Visible = True
        ' The upload screen shows the identity code instead of the go prompt, the reverse of the
        ' move and delete set-up.
        F_action_c.L_go.Visible = False

        Me.Hide()
        save_data()
        action_todo = "uploadweb"
        F_action_c.Show()
    End Sub

    Private Sub L_pda_move_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_pda_move.Click
        Dim pda_sec As String = ""
        file_info = Application.StartupPath & "\data\loc.inf"
        ' File number 5 stays open until FileClose below; nothing else may use that number in
        ' between.
        FileOpen(5, file_info, OpenMode.Input)
        ' Input reads one delimited field per call, so this loop discards the first 13 fields of
        ' loc.inf; only the 14th (the sync folder) and the 15th (the PDA code) are kept.
        For t = 1 To 13
            Input(5, pda_sec)
        Next

        Input(5, file_syc_dir)
        Input(5, pda_sec)
        ' The literal "None" stored in the file means no code was saved, so the box starts empty
        ' instead of showing that word.
        If (pda_sec <> "None") Then
            F_action_c.T_pda_sec.Text = pda_sec
        Else
            F_action_c.T_pda_sec.Text = ""
        End If

        FileClose(5)
        F_action_c.L1_mess.Visible = False
        F_action_c.L2_mess.Text = "Please enter your PDA access code"
        F_action_c.L2_mess.Visible = True
        F_action_c.L_security.Visible = False
        F_action_c.T_pda_sec.Visible = True
        F_action_c.L_go.Visible = False
        action_todo = "pda"
        save_data()
        Me.Hide()
        F_action_c.Show()
        F_action_c.Refresh()
    End Sub

    Private Sub L_move_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_move.MouseHover
        L_move.Image = My.Resources.PersonalUtilsUSBOver
        ' The tip is looked up by form name plus control name, for example "F_Action L_move";
        ' sender.name is late-bound, so the control's Name must match the key F_msg expects.
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub
    Private Sub L_move_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_move.MouseLeave
        L_move.Image = My.Resources.PersonalUtilsUSBUp
        L_INFO_ICON.Text = ""
    End Sub
    Private Sub L_uplink_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_uplink.MouseHover
        L_uplink.Image = My.Resources.PersonalUtilsUploadOver
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub
    Private Sub L_uplink_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_uplink.MouseLeave
        L_uplink.Image = My.Resources.PersonalUtilsUploadUp
        L_INFO_ICON.Text = ""
    End Sub
    Private Sub L_pda_move_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_pda_move.MouseHover
        L_pda_move.Image = My.Resources.PersonalUtilsPDAOver
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub
    Private Sub L_pda_move_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_pda_move.MouseLeave
        L_pda_move.Image = My.Resources.PersonalUtilsPDAUp
        L_INFO_ICON.Text = ""
    End Sub
    Private Sub L_delete_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_delete.MouseHover
        L_delete.Image = My.Resources.PersonalUtilsClearOver
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub

    Private Sub L_delete_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_delete.MouseLeave
        L_delete.Image = My.Resources.PersonalUtilsClearUp
        L_INFO_ICON.Text = ""
    End Sub

    Private Sub P_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_next.Click
        F_preference.Show()
        Me.Hide()
    End Sub

    Private Sub P_next_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_next.MouseHover
        P_next.Image = My.Resources.PersonalUtilsBackOver2
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub
    Private Sub P_next_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_next.MouseLeave
        P_next.Image = My.Resources.PersonalUtilsBackUp2
        L_INFO_ICON.Text = ""
    End Sub

    Private Sub L_INFO_ICON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_INFO_ICON.Click
    End Sub

    Private Sub P_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_help.Click

        checkInternet()
        If InternetOn = False Then
            L_INFO_ICON.Text = "No Internet Connection available"
            Exit Sub
        End If
        Process.Start("http://www.vendorhelp.example/help.html")
        ' DoEvents lets this form process pending window messages right after the browser is
        ' launched.
        Application.DoEvents()
    End Sub
    Private Sub P_help_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_help.MouseHover
        P_help.Image = My.Resources.PersonalUtilsHelpOver
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub
    Private Sub P_help_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_help.MouseLeave
        P_help.Image = My.Resources.PersonalUtilsHelpUp
        L_INFO_ICON.Text = " "
    End Sub
    Private Sub F_Action_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' These coordinates are the press point relative to the form, and they stay fixed while
        ' dragging.
        mouseX = e.X
        mouseY = e.Y
        mouseAct = True
        Me.Cursor = Cursors.NoMove2D
    End Sub

    Private Sub F_Action_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If mouseAct = True Then
            ' The form moves by the cursor's drift from the press point: pressed at X=40, a move
            ' event at e.X=50 adds 10 to Left, which restores the offset to 40.
            Me.Left = Me.Left - (mouseX - e.X)
            Me.Top = Me.Top - (mouseY - e.Y)
        End If
    End Sub
    Private Sub F_Action_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' Clearing mouseAct ends the drag, so later MouseMove events no longer move the form.
        mouseAct = False
        Me.Cursor = Cursors.Default
    End Sub

End Class
