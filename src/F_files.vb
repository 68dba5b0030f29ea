Public Class F_files

    ''  This is the FILE VAULT file
    ''  This form is where you can process files  and secure them within the systems file structure
    Private Sub P_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_exit.Click
        'Exit Files and return to Options
        Me.Hide()
        ' Hide keeps this form and its grid alive for the next time it is shown.
        F_data.Show()
    End Sub
    ''' <summary>
    ''' The dialog result is not checked here. Adding happens in the FileOk handler.
    ''' </summary>
    Private Sub P_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_add.Click
        ''Add file  and upload
        OpenFileDialog1.ShowDialog()
    End Sub
    ''' <summary>
    ''' FileOk fires only when the user confirms a file. Cancelling the dialog never starts
    ''' processing.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' at this point if all OK then process file
        F_file_sorting_add()
    End Sub
    Private Sub P_web_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_web.Click
        ' checkInternet must run first because InternetOn is read on the next line.
        checkInternet()
        If InternetOn = False Then
            L_info_icon.Text = "No Internet Connection available"

        Else
            System.Diagnostics.Process.Start("http://www.vaultsoft.example/help.html")
            Application.DoEvents()

        End If
    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
    Private Sub DataGridView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDown

    End Sub
    Private Sub P_files_refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        F_file_sorting_sync()
        process_grid()
    End Sub

    Private Sub F_files_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary> mouse enter gridview - information text is loaded </summary>
    ''' --------------------------------------------------------
    '''''  INFO DOWN BOTTOM MOUSEOVER 
    Private Sub DataGridView1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.MouseHover
        ' The hint key is the form name plus the sender's control name, for example "F_files
        ' DataGridView1". Renaming a control changes its key.
        L_info_icon.Text = F_msg(Me.Name & " " & sender.name)
        ' This runs after the F_msg lookup so that, when unlicensed, the purchase notice replaces
        ' the hover hint.
        If licence_ok = False Then L_info_icon.Text = "BUY WelsaNor Personal to use the File Vault"
    End Sub
    ''' <summary> mouse move off gridview - clear icon infomation text  </summary>
    Private Sub DataGridView1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.MouseLeave
        L_info_icon.Text = " "
    End Sub
    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' No current row, or a row whose sixth cell starts with "A", leaves the buttons as they
        ' are. Any other selection swaps Add for Restore. The grid needs at least six columns.
        If DataGridView1.CurrentRow Is Nothing OrElse Mid(DataGridView1.CurrentRow.Cells(5).Value, 1, 1) = "A" Then Exit Sub
        Me.P_restore.Visible = True
        Me.P_add.Visible = False
    End Sub
    ''' <summary> mouse over web button/lable - change accordingly </summary>
    ''' <remarks>  mouse hover</remarks>
    Private Sub P_web_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_web.MouseHover
        Me.P_web.Image = My.Resources.PersonalFilesHelpOver
        L_info_icon.Text = F_msg(Me.Name & " " & sender.name)
    End Sub
    ''' <summary>  mouse leave web button/lable - change accordingly </summary>
    ''' <remarks> mouse leave</remarks>
    Private Sub P_web_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_web.MouseLeave
        Me.P_web.Image = My.Resources.PersonalFilesHelpUp
        L_info_icon.Text = " "
    End Sub
    ''' <summary>
    ''' The grid records are processed before saving, so the saved file holds their updated state.
    ''' Afterwards only Add is shown again, with a licence.
    ''' </summary>
    Private Sub P_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_save.Click
        ' update state of the grid - process file records
        process_grid()
        ' save state of the grid to file
        save_par_file()
        Me.P_save.Visible = False
        Me.P_restore.Visible = False
        Me.P_add.Visible = licence_ok
    End Sub
    ''' <summary>
    ''' After a restore, Save is shown so that the changed vault state can be written.
    ''' </summary>
    Private Sub P_restore_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_restore.Click
        ''  restore an individual file
        f_file_sorting_restore()
        Me.P_restore.Visible = False
        Me.P_add.Visible = licence_ok
        Me.P_save.Visible = True
    End Sub
    Private Sub P_add_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_add.MouseHover
        Me.P_add.Image = My.Resources.PersonalFilesAddOver
        L_info_icon.Text = F_msg(Me.Name & " " & sender.name)
    End Sub
    Private Sub P_add_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_add.MouseLeave
        Me.P_add.Image = My.Resources.PersonalFilesAddUp
        L_info_icon.Text = " "
    End Sub
    Private Sub P_save_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_save.MouseHover
        Me.P_save.Image = My.Resources.FilesSECUREOver
        L_info_icon.Text = F_msg(Me.Name & " " & sender.name)
    End Sub
    Private Sub P_save_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_save.MouseLeave
        Me.P_save.Image = My.Resources.FilesSECUREUp
        L_info_icon.Text = " "

    End Sub
    ''' <summary> mouse over exit button/lable - change accordingly </summary>
    ''' <remarks>  mouse hover</remarks>
    Private Sub P_exit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_exit.MouseHover
        Me.P_exit.Image = My.Resources.PersonalFilesCloseOver
        L_info_icon.Text = F_msg(Me.Name & " " & sender.name)


    End Sub
    ''' <summary>  mouse leave exit button/lable - change accordingly </summary>
    ''' <remarks> mouse leave</remarks>
    Private Sub P_exit_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_exit.MouseLeave
        Me.P_exit.Image = My.Resources.PersonalFilesCloseUp
        L_info_icon.Text = " "

    End Sub
    Private Sub FolderBrowserDialog1_HelpRequest(ByVal sender As Object, ByVal e As System.EventArgs) Handles FolderBrowserDialog1.HelpRequest

    End Sub
    Private Sub P_restore_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_restore.MouseHover
        Me.P_restore.Image = My.Resources.PersonalFilesRemoveBAROver

    End Sub

    Private Sub P_restore_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_restore.MouseLeave
        Me.P_restore.Image = My.Resources.PersonalFilesRemoveBARUp
    End Sub

    Private Sub F_files_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        '' move form -  on mouse down 
        mouseX = e.X
        mouseY = e.Y
        ' This flag gates MouseMove dragging until MouseUp clears it.
        mouseAct = True
        Me.Cursor = Cursors.NoMove2D ''Change cursor to move icon
    End Sub
    Private Sub F_files_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        ''   info if licence is not OK 
        If licence_ok = False Then L_info_icon.Text = "BUY WelsaNor Personal to use the File Vault"
    End Sub
    Private Sub F_files_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ''  if mouse move is active then move form with mouse
        If mouseAct = True Then
            ' The press point stays fixed in client coordinates, so the form moves by how far the
            ' cursor has drifted from it. For example, pressed at X=100 and now at X=110, Left
            ' grows by 10, and the cursor is back at client X=100 for the next move.
            Me.Left = Me.Left - (mouseX - e.X)
            Me.Top = Me.Top - (mouseY - e.Y)
        End If
    End Sub

    Private Sub F_files_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        '' since MouseUp is over then mouse is inactive
        mouseAct = False
        Me.Cursor = Cursors.Default ''Change cursor to default
    End Sub

    Private Sub FolderBrowserDialog1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles FolderBrowserDialog1.Disposed

    End Sub

 
End Class
