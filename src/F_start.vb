''' <summary>
''' Splash form that fades in when it loads, then hides itself and opens the next form according to
''' shared flags set by set_variable and validate_control. Timer1 sets the total fade time, Timer2
''' raises the opacity step by step during it, and when Timer1 fires it starts waitime, whose
''' handler routes to the access, licence or countdown form. Timer3 ends the program when it ticks.
''' </summary>
Public Class F_start

    Private Sub F_start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Show()
        Call set_variable()
        ' Either early exit leaves the form shown without validation or fade timers, so waitime is
        ' never started from this method.
        If Timer3.Enabled = True Then Exit Sub
        If new_user = True Then Exit Sub
        Call validate_control()

        Me.Opacity = 0
        ' Twenty steps of 0.05 reach full opacity as Timer1 fires, e.g. a 2000 ms Timer1 gives 100
        ' ms steps.
        Me.Timer2.Interval = Timer1.Interval / 20 ' to adjust opacity steps with start time
        Me.Timer2.Enabled = True
        Me.Timer1.Enabled = True

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stops the fade, dims the splash to half opacity and hands over to waitime.
        Me.Timer2.Enabled = False
        Me.Timer1.Enabled = False
        Me.Opacity = 0.5
        waitime.Enabled = True
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Timer2_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Me.Opacity = Me.Opacity + 0.05
    End Sub
    Private Sub L_serial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
   
    ''' <summary>
    ''' Checks run in a fixed order (new user, control files, registry, licence), and each branch
    ''' exits, so only the first matching case opens a form.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles waitime.Tick
        Timer2.Enabled = False
        waitime.Enabled = False

        Me.Hide()
        Timer1.Enabled = False
        If new_user = True Then
            F_access.Show()
            F_access.Refresh()
            Exit Sub : End If
        If val_control = False Then
            ' Both fatal branches mark last_app and disable the licence form's enter and pay
            ' buttons, and the same text is copied into the email form's comments.
            last_app = "fatal"
            Me.Hide()
            F_licence.Show()
            F_licence.L_INFO_ICON.Text = " Invalid or Missing " & vbCrLf & " ** Control Files **" & vbCrLf & " Email this message to RenneRix "
            F_email.T_comments.Text = " Invalid or Missing " & vbCrLf & " ** Control Files **"
            F_licence.P_enter.Enabled = False
            F_licence.P_pay.Enabled = False

            F_licence.Refresh()
            Exit Sub : End If
        If val_registry = False Then
            last_app = "fatal"
            Me.Hide()
            F_licence.Show()
            F_licence.L_INFO_ICON.Text = " Invalid or Missing " & vbCrLf & " ** Registry Entries **" & vbCrLf & " Email this message to RenneRix "
            F_email.T_comments.Text = " Invalid or Missing " & vbCrLf & " ** Registry Entries **"
            F_licence.P_enter.Enabled = False
            F_licence.P_pay.Enabled = False

            F_licence.Refresh()
            Exit Sub : End If
        If licence_ok = False Then
            F_time.Show()
            ' With days left, more than 10 gives a 20 count and 10 or fewer gives 35, e.g. 5 days
            ' gives 35. When expired, wait_count keeps its earlier value and ticks are slower.
            If enc_date > 0 Then
                F_time.L_time_left.Text = "Only " & enc_date & " days left before licence expires " & vbCrLf
                If enc_date > 10 Then
                    wait_count = 20
                Else
                    wait_count = 35
                End If
                F_time.Timer1.Interval = 200
            End If
            If enc_date < 1 Then
                F_time.L_time_left.Text = "Licence expired - Click here to register"
                F_time.Timer1.Interval = 1000
            End If
            F_time.Timer1.Enabled = True
            F_time.L_count.Text = wait_count
            F_time.Refresh()
            ' Disabling waitime makes the routing run once.
            waitime.Enabled = False
            Exit Sub : End If
        F_access.Show()
        F_access.Refresh()
        waitime.Enabled = False
    End Sub

    Private Sub Timer3_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        End
    End Sub

    Private Sub L_activation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_activation.Click

    End Sub

    Private Sub L_date_usage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_date_usage.Click

    End Sub
End Class
