Imports System.Net
Imports System.Net.Mail


Partial Public Class F_email


    Private Sub T_from_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    End Sub

 
    Private Sub P_send_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_send.Click

        Dim client As SmtpClient
        Dim SMTPUserInfo As System.Net.NetworkCredential
        Dim message As MailMessage
        Dim helpString As String

        ' The send is aborted before any mail object is built when InternetOn is false after
        ' checkInternet(); the label then tells the user why nothing happened.
        checkInternet()
        If Not InternetOn Then
            L_INFO_ICON.Text = "No Internet Connection available"
            Return
        End If
        client = New SmtpClient("mail.vendor.example")
        SMTPUserInfo = New System.Net.NetworkCredential("support@vendor.example", "<SMTP_PASSWORD>")
        ' Only the exact text "please register me Tobias" in T_comments skips this branch and
        ' leads to the licence request below; any other text, including an empty box, sends an
        ' ordinary support mail.
        If T_comments.Text <> "please register me Tobias" Then
            Dim varEmail As String
            Dim varNome As String
            varNome = "WelsaNor personal"
            varEmail = "support@vendor.example"
            ' The MailMessage arguments are from, to, subject and body; the body puts the typed
            ' address after "Mailto:", then L_serial's text, then a blank line, then the comments.
            message = New MailMessage(varEmail, "support.personal@vendor.example", varNome, "Mailto:" & T_from.Text & vbCrLf & L_serial.Text & vbCrLf & vbCrLf & T_comments.Text)
            P_send.Visible = False
            client.UseDefaultCredentials = False
            client.Credentials = SMTPUserInfo
            client.Send(message)
            Application.DoEvents()
            ' The End statement after Hide stops the whole application at once, so this branch
            ' never reaches the licence code below.
            Me.Hide()
            End
        End If
        helpString = "Start***" & vbCrLf & "Product=Licence" & vbCrLf & "Serial=" & (serial_key) & vbCrLf & "Email=" & T_from.Text & vbCrLf & "Agent=RMS0001" & vbCrLf & "Date=" & Now() _
        & vbCrLf & "Paypal=Free" & vbCrLf & "End***"
        message = New MailMessage("Personal@vendor.example", "support.personal@vendor.example", "Pers_licence", helpString)

        client.UseDefaultCredentials = False
        client.Credentials = SMTPUserInfo
        ' The button is hidden before the synchronous Send so it can't be clicked again while the
        ' mail goes out.
        P_send.Visible = False
        client.Send(message)
        Application.DoEvents()
        Me.Hide()
        ' Unlike the support branch, this path keeps the application running and returns to
        ' F_licence.
        F_licence.Show()
    End Sub

   
    ''' <summary>
    ''' Closing the form sends nothing and goes back to F_licence.
    ''' </summary>
    Private Sub P_exit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_exit.Click
        Me.Hide()
        F_licence.Show()
    End Sub

   
    Private Sub F_email_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' File number 1 is fixed, so it must be closed before any other FileOpen(1). Each load
        ' appends to controls.txt rather than replacing it.
        FileOpen(1, Application.StartupPath & "\controls.txt", OpenMode.Append)
        For t = 0 To Me.Controls.Count - 1
            ' With msg_ct = 5 and a control named T_from, this writes F_msg_in(5) = "F_email
            ' T_from" and F_msg_out(5) = "". The counter is shared, so indexes continue across
            ' forms and loads.
            PrintLine(1, "F_msg_in(" & msg_ct & ") = " & Chr(34) & Me.Name & " " & Me.Controls(t).Name & Chr(34))
            PrintLine(1, "F_msg_out(" & msg_ct & ") = " & Chr(34) & "" & Chr(34))
            msg_ct = msg_ct + 1
        Next t
        FileClose(1)
    End Sub


  
    Private Sub T_comments_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_comments.MouseHover
        ' The lookup key "form name, space, control name" has the same form as the F_msg_in
        ' entries written in the Load handler. Reading sender.name relies on late binding.
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub


    Private Sub T_comments_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_comments.MouseLeave
        L_INFO_ICON.Text = " "
    End Sub


    Private Sub T_comments_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_comments.TextChanged

    End Sub


    Private Sub L_serial_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_serial.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub


    Private Sub L_serial_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_serial.MouseLeave
        L_INFO_ICON.Text = " "
    End Sub


    Private Sub P_exit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_exit.MouseHover
        ' The Over image is swapped in here and the Up image is restored in MouseLeave, giving a
        ' hover effect.
        P_exit.Image = My.Resources.PersonalEmail2BackOver
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub


    Private Sub P_exit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_exit.MouseLeave
        P_exit.Image = My.Resources.PersonalEmail2BackUp
        L_INFO_ICON.Text = " "
    End Sub


    Private Sub P_send_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_send.MouseHover
        P_send.Image = My.Resources.PersonalEmail2SendOver
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub


    Private Sub P_send_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_send.MouseLeave
        P_send.Image = My.Resources.PersonalEmail2SendUp
        L_INFO_ICON.Text = " "
    End Sub


    Private Sub T_from_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_from.KeyPress
        KeyAscii = Asc(e.KeyChar)
        ' Key code 13 is the Enter key; any other key is left to the text box.
        If KeyAscii = 13 Then
            ' A sender that is no address, or a mail that can't be sent, is told here and the
            ' program goes on.
            Try
                Dim message As MailMessage = New MailMessage(T_from.Text, "support.personal@vendor.example", "Fatal Error", T_comments.Text)
                ' This client uses a different host from P_send_Click and sets no credentials.
                Dim client As SmtpClient = New SmtpClient("post.vendor.example")
                client.Send(message)
            Catch ex As Exception
                L_INFO_ICON.Text = ex.Message
                Exit Sub
            End Try
            ' This runs only if the Try block sent without an exception, and it ends the program
            ' the same way as the support branch.
            P_send.Visible = False
            Application.DoEvents()
            Me.Hide()
            End
        End If
    End Sub

   
    Private Sub T_from_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_from.MouseHover
        L_INFO_ICON.Text = F_msg(Me.Name & " " & sender.name)
    End Sub


    Private Sub T_from_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_from.MouseLeave
        L_INFO_ICON.Text = " "
    End Sub


    Private Sub T_from_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_from.TextChanged
        If Len(T_from.Text) > 8 Then
            P_send.Visible = True
        End If
    End Sub

   
    Private Sub F_email_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' mouseX and mouseY keep the grab point inside the form, so the move handler can keep that
        ' point under the cursor.
        mouseX = e.X
        mouseY = e.Y
        mouseAct = True
        Me.Cursor = Cursors.NoMove2D
    End Sub

    
    Private Sub F_email_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If mouseAct Then
            ' If the grab was at X=50 and the mouse is now at X=60, Left grows by 10, and Top
            ' works the same way.
            Me.Left = Me.Left - (mouseX - e.X)
            Me.Top = Me.Top - (mouseY - e.Y)
        End If
    End Sub

   
    Private Sub F_email_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' Clearing mouseAct stops MouseMove from moving the form until the next MouseDown.
        mouseAct = False
        Me.Cursor = Cursors.Default
    End Sub
End Class
