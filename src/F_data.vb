' A form holds several text editors, one per target view: PC, web, WAP and PDA. Tab pictures bring
' one editor to the front and enable it. Hovering a control swaps its image and shows a help text
' in L_INFO_ICON. Timer2 fades the form to half opacity after a period without activity, and
' typing or moving the mouse in an editor restores full opacity. The form can be dragged by its
' background. The buy picture opens a shop page in the browser and records the serial key in the
' control file.
Imports Microsoft.VisualBasic.Compatibility.VB6

Public Class F_data

    Private Sub P_enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_enter.Click
        ' Saving is done entirely by save_data, which reads the editors' contents elsewhere.
        save_data()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' The form is hidden, not closed, so this instance and its editor contents survive until
        ' it is shown again. F_files is shown before load_file_data refills it, and its add button
        ' is offered only when licence_ok is True.
        Me.Hide()
        F_files.Show()
        load_file_data()
        F_files.Refresh()
        F_files.P_add.Visible = licence_ok
    End Sub
    ''' <summary>
    ''' End stops the whole application at once, so no closing events of this or any other open form
    ''' get to run.
    ''' </summary>
    Private Sub P_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_exit.Click
        End
    End Sub
    Private Sub F_data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The buy picture is shown only while unlicensed. Timer2 is armed at 70000 ms, which is 70
        ' seconds, before the first fade to half opacity.
        PictureBox1.Visible = Not licence_ok
        Timer2.Interval = 70000
        Timer2.Enabled = True
    End Sub

    Public Sub New()
        InitializeComponent()

    End Sub
    Private Sub P_format_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_format.Click

        ' Font and colour go to the current selection of both the PC and web editors, so the two
        ' keep matching formatting. Focus returns only to T_data. On Cancel, nothing changes.
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            T_data.SelectionFont = FontDialog1.Font
            T_data.SelectionColor = FontDialog1.Color
            T_data.Focus()
            T_data_web.SelectionFont = FontDialog1.Font
            T_data_web.SelectionColor = FontDialog1.Color
        End If
    End Sub
    Private Sub P_preference_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_preference.Click
        ' The preferences form is shown and last_preference is called before this form hides. The
        ' shared f_preference_last_prog is set to "data" so other code can tell this form opened
        ' it. The calendar parts of the preferences form are hidden for this entry point.
        F_preference.Show()
        last_preference()
        f_preference_last_prog = "data"
        Me.Hide()
        F_preference.P_calendar.Visible = False
        F_preference.MonthCalendar1.Visible = False
        F_preference.Refresh()
    End Sub
    Private Sub T_pda_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The help-text key is the form name, a space and the control's name, for example "F_data
        ' T_pda", and F_msg maps it to the text shown. sender.name is resolved late, on the Object
        ' sender.
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub
    Private Sub T_pda_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        L_INFO_ICON.Text = " "
    End Sub
    Private Sub T_pda_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub T_data_web_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_data_web.KeyPress
        ' A key press while faded restores full opacity, clears the shared Opacity50 flag and
        ' stops Timer2. When not faded, nothing happens here.
        If Opacity50 = True Then
            Me.Opacity = 1
            Me.Refresh()
            Opacity50 = False
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub T_data_web_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_data_web.MouseHover
        ' The editor hover shows a fixed hint instead of an F_msg lookup.
        L_INFO_ICON.Text = ("Add text above and click SAVE ")
    End Sub

    Private Sub T_data_web_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_data_web.MouseLeave

    End Sub

    Private Sub T_data_web_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles T_data_web.MouseMove
        ' This is the same restore as the key-press handler, triggered by pointer movement over
        ' the web editor.
        If Opacity50 = True Then
            Me.Opacity = 1
            Me.Refresh()
            Opacity50 = False
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub T_data_web_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_data_web.TextChanged

    End Sub

    Private Sub Pi_web_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pi_web.Click
        ' BACK_TRASP runs first, then the tab image is set and the web editor is enabled and
        ' raised above the other editors. The formatting button is shown here because the format
        ' handler applies to this editor.
        BACK_TRASP()
        P_TAB.Image = My.Resources.PersonalMainWebTab
        P_format.Visible = True
        P_TAB.Visible = True
        P_format.Enabled = True
        P_TAB.BringToFront()
        T_data_web.Enabled = True
        T_data_web.BringToFront()
        T_data_web.Focus()
    End Sub
    Private Sub Pi_WAP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pi_WAP.Click
        BACK_TRASP()
        ' The WAP view hides the formatting button, since the format handler never touches T_wap.
        P_TAB.Image = My.Resources.PersonalMainPhoneTab
        P_TAB.Visible = True
        P_format.Visible = False
        P_TAB.BringToFront()

        T_wap.Enabled = True
        T_wap.BringToFront()
        T_wap.Focus()
    End Sub

    Private Sub Pi_PDA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pi_PDA.Click
        BACK_TRASP()
        P_TAB.Image = My.Resources.PersonalMainPDATab
        P_format.Visible = False
        P_TAB.Visible = True
        P_TAB.BringToFront()

        T_pda.Enabled = True
        ' The PDA editor's background is forced to white each time this tab is chosen.
        T_pda.BackColor = Color.White
        T_pda.BringToFront()
        T_pda.Focus()
    End Sub

    Private Sub P_exit_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_exit.MouseHover
        ' Each hover and leave pair swaps between the "Over" and "Up" images and fills or clears
        ' the help label.
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
        P_exit.Image = My.Resources.PersonalExitOver
    End Sub

    Private Sub P_exit_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_exit.MouseLeave
        L_INFO_ICON.Text = ""
        P_exit.Image = My.Resources.PersonalExitUp
    End Sub

    Private Sub P_enter_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_enter.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
        P_enter.Image = My.Resources.PersonalSaveOver
    End Sub

    Private Sub P_enter_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_enter.MouseLeave
        L_INFO_ICON.Text = ""
        P_enter.Image = My.Resources.PersonalSaveUp
    End Sub


    Private Sub P_format_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P_format.MouseDown


    End Sub

    Private Sub P_format_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_format.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
        P_format.Image = My.Resources.PersonalFormattingOver
    End Sub

    Private Sub P_format_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_format.MouseLeave
        L_INFO_ICON.Text = ""
        P_format.Image = My.Resources.PersonalFormattingUp
    End Sub

    Private Sub L_INFO_ICON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_INFO_ICON.Click

    End Sub

    Private Sub P_preference_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_preference.MouseHover
        P_preference.Image = My.Resources.PersonalOptionsOver
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub

    Private Sub P_preference_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_preference.MouseLeave
        P_preference.Image = My.Resources.PersonalOptionsUp
        L_INFO_ICON.Text = ""
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
        PictureBox2.Image = My.Resources.PersonalFilesOver
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        L_INFO_ICON.Text = ""
        PictureBox2.Image = My.Resources.PersonalFilesUp
    End Sub

    Private Sub Pi_web_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pi_web.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
        Pi_web.Image = My.Resources.PersonalWebOver1
    End Sub


    Private Sub Pi_web_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pi_web.MouseLeave
        L_INFO_ICON.Text = ""
        Pi_web.Image = My.Resources.PersonalWebUp1
    End Sub

    Private Sub Pi_WAP_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pi_WAP.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
        Pi_WAP.Image = My.Resources.PersonalWAPOver1
    End Sub

    Private Sub Pi_WAP_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pi_WAP.MouseLeave
        L_INFO_ICON.Text = ""
        Pi_WAP.Image = My.Resources.PersonalWAPUp1
    End Sub

    Private Sub Pi_PDA_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pi_PDA.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
        Pi_PDA.Image = My.Resources.PersonalPDAOver1
    End Sub

    Private Sub Pi_PDA_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pi_PDA.MouseLeave
        L_INFO_ICON.Text = ""
        Pi_PDA.Image = My.Resources.PersonalPDAUp1
    End Sub

    Private Sub T_Wap_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs)
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub

    Private Sub T_Wap_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        L_INFO_ICON.Text = ""
    End Sub

    Private Sub T_Wap_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Pi_PC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pi_PC.Click
        ' Unlike the other tabs, the PC view sets no tab image itself. It calls pc_show after the
        ' PC editor is raised and focused, and it turns formatting back on.
        BACK_TRASP()
        T_data.Enabled = True
        T_data.BringToFront()
        T_data.Focus()
        P_format.Visible = True
        P_format.Enabled = True
        pc_show()
    End Sub

    Private Sub Pi_PC_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pi_PC.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
        Pi_PC.Image = My.Resources.PersonalComputerOver
    End Sub

    Private Sub Pi_PC_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pi_PC.MouseLeave
        L_INFO_ICON.Text = ""
        Pi_PC.Image = My.Resources.PersonalComputerUp
    End Sub

    Private Sub L_work_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_work.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub

    Private Sub L_work_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_work.MouseLeave
        ' Leaving this label sets the help text to a single space, not an empty string.
        L_INFO_ICON.Text = " "
    End Sub

    Private Sub T_data_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_data.KeyPress
        ' This is the same opacity restore as for the other editors, here for T_data.
        If Opacity50 = True Then
            Me.Opacity = 1
            Me.Refresh()
            Opacity50 = False
            Timer2.Enabled = False
        End If
    End Sub
    Private Sub T_data_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_data.MouseHover
        L_INFO_ICON.Text = ("Add text above and click SAVE ")
    End Sub

    Private Sub T_data_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_data.MouseLeave

    End Sub

    Private Sub T_data_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles T_data.MouseMove
        If Opacity50 = True Then
            Me.Opacity = 1
            Me.Refresh()
            Opacity50 = False
            Timer2.Enabled = False
        End If
    End Sub
    Private Sub T_data_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_data.TextChanged

    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' checkInternet sets the shared InternetOn flag. When it is False, the user gets a message
        ' and neither the browser nor the control file is touched.
        checkInternet()
        If InternetOn = False Then
            L_INFO_ICON.Text = "No Internet connection available"
            Exit Sub
        End If
        Dim Agentref As String
        ' AgCode, serial_key and the product value are added to the shop page's query string.
        Agentref = "&Agent=" + AgCode
        Dim ProductLock As String = "&Product=Licence"
        Dim ProductServ As String = "&Product=Service"

        ' Process.Start with a web address hands it to the shell, which opens the default browser.
        Process.Start("www.shop.example/paypal.asp?serial=" + serial_key + Agentref + ProductLock)

        ' The key length is written as a 4-character field. For a 16-character key, Format gives
        ' "0016". A length over 9999 would format to 5 digits and be cut to 4 by the fixed-length
        ' string.
        Dim y As FixedLengthString = New FixedLengthString(4)
        ' In Binary mode, FilePut writes strings as raw characters with no length prefix, at
        ' 1-based byte positions. The length field goes at 2000 and the key at 2020, so readers
        ' must use the stored length to know where the key ends. This write happens after the
        ' browser is launched, whether or not a purchase is completed.
        FileOpen(2, file_ctrl, OpenMode.Binary)

        y.Value = Support.Format(Len(serial_key), "0000")
        FilePut(2, y.Value, 2000)
        FilePut(2, serial_key, 2020)
        FileClose(2)
        ' A click counts as activity, so a faded form returns to full opacity.
        If Opacity50 = True Then
            Me.Opacity = 1
            Me.Refresh()
            Opacity50 = False
            Timer2.Enabled = False
        End If
    End Sub
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseHover
        PictureBox1.Image = My.Resources.personalBuyOver
        L_INFO_ICON.Text = "Buy WelsaNor Personal online using Paypal"
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.Image = My.Resources.personalBuyUp
        L_INFO_ICON.Text = ""
    End Sub

    Private Sub F_data_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' The press point is stored in form client coordinates, and mouseAct marks that a drag is
        ' in progress until MouseUp.
        mouseX = e.X
        mouseY = e.Y
        mouseAct = True
        Me.Cursor = Cursors.NoMove2D
    End Sub
    Private Sub F_data_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        L_INFO_ICON.Text = ("Add text above and click SAVE ")
    End Sub
    Private Sub F_data_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If mouseAct = True Then
            ' The form moves by the pointer's offset from the press point. Pressed at (10,10) with
            ' the pointer now at (15,12), Left grows by 5 and Top by 2. Because the form follows
            ' the pointer, later events again report positions near the press point.
            Me.Left = Me.Left - (mouseX - e.X)
            Me.Top = Me.Top - (mouseY - e.Y)
        End If
        If Opacity50 = True Then
            Me.Opacity = 1
            Me.Refresh()
            Opacity50 = False
            Timer2.Enabled = False
        End If
        ' The text box handlers only switch the timer off. Within this form, the fade is re-armed
        ' here, by moving over the form itself, and counts from the last move.
        Timer2.Enabled = False
        Timer2.Enabled = True
    End Sub

    Private Sub F_data_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' Clearing mouseAct ends the drag. Without it, any later move over the form would keep
        ' shifting it.
        mouseAct = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub P_TAB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_TAB.Click

    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' DoEvents lets the half-opacity change repaint before the flag is set. The timer is then
        ' stopped, so each arming gives one fade. The interval is reset to 70 seconds for the next
        ' arming.
        Me.Opacity = 0.5
        Application.DoEvents()
        Opacity50 = True
        Timer2.Enabled = False
        Timer2.Interval = 70000
        Me.Refresh()
    End Sub

    Private Sub T_wap_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles T_wap.KeyDown

    End Sub

    Private Sub T_wap_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_wap.KeyPress
        ' T_wap and T_pda use the same restore on key press and mouse move as the other editors.
        If Opacity50 = True Then
            Me.Opacity = 1
            Me.Refresh()
            Opacity50 = False
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub T_wap_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles T_wap.MouseMove
        If Opacity50 = True Then
            Me.Opacity = 1
            Me.Refresh()
            Opacity50 = False
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub T_wap_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_wap.SizeChanged

    End Sub

    Private Sub T_wap_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_wap.TextChanged

    End Sub

    Private Sub T_pda_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_pda.KeyPress
        If Opacity50 = True Then
            Me.Opacity = 1
            Me.Refresh()
            Opacity50 = False
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub T_pda_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles T_pda.MouseMove
        If Opacity50 = True Then
            Me.Opacity = 1
            Me.Refresh()
            Opacity50 = False
            Timer2.Enabled = False
        End If
    End Sub
End Class
