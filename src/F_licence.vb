''' <summary>
''' A licence dialog that shows the serial code or activation key, accepts an authorisation code,
''' and either applies it or reports it as invalid. Pressing enter reads the activation key from
''' actv_file, runs validate_authority_code, and compares serial_calc with serial_key or prepay. On
''' a match it updates the code, saves it through write_TO_registry, and starts a two-second timer
''' that returns to F_access. Most values it uses (serial_key, activation_key, last_app, the drag
''' fields) are shared state declared outside the class. Hover handlers swap button images and write
''' hints into L_INFO_ICON, and the leave handlers clear them.
''' </summary>
Public Class F_licence

    Private Sub L_serial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_serial.Click
        ' Copies the raw serial_key, whichever of serial code or activation key the label is
        ' currently showing.
        My.Computer.Clipboard.SetText(serial_key)
    End Sub

    Private Sub P_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_exit.Click

        ' Only "access" and "fatal" are handled; any other last_app value leaves the form open,
        ' while "fatal" ends the whole application.
        If last_app = "access" Then
            Me.Hide()
            F_access.Show()
        ElseIf last_app = "fatal" Then
            End
        End If
    End Sub

    Private Sub F_licence_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = "Version: " + version_no

    End Sub

    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' L_serial's text is copied after F_email is shown, so whichever value is currently
        ' displayed, serial code or activation key, is passed on.
        PictureBox1.Visible = False
        Me.Hide()
        F_email.Show()
        F_email.L_serial.Text = L_serial.Text
        F_email.Refresh()

    End Sub

    Private Sub T_auth_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_auth.MouseHover

    End Sub

    Private Sub T_auth_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_auth.MouseLeave
        L_INFO_ICON.Text = ""
    End Sub

    Private Sub T_auth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_auth.TextChanged
        ' The enter button is usable only while the code is longer than 10 characters; 10 or fewer
        ' disables it again.
        If T_auth.TextLength > 10 Then
            P_enter.Enabled = True
        Else
            P_enter.Enabled = False
        End If
    End Sub

    Private Sub P_enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_enter.Click
        Dim sres As String = ""
        Dim pos As Integer = 0
        Dim length As Integer
        Dim posA As Integer = 1
        ' The file is read only if it exists. The first Input value is discarded and the second is
        ' scanned for "="; because the loop runs to the end, the last "=" wins. For example,
        ' "key=AB=CD" gives "AB=CD" at pos 4, then "CD" at pos 7. With no "=" or no second value,
        ' activation_key keeps its earlier value.
        If Dir$(actv_file) <> "" Then
            FileOpen(5, actv_file, OpenMode.Input)
            If Not EOF(5) Then Input(5, sres)
            If Not EOF(5) Then
                Input(5, sres)
                For pos = posA To Len(sres) Step 1
                    If Mid(sres, pos, 1) = "=" Then activation_key = Mid(sres, pos + 1, Len(sres) - pos)
                Next pos
            End If
            FileClose(5)


        End If
        ' The comparisons below read serial_calc as it stands after this call.
        validate_authority_code()
        ' There are two accepted outcomes, a match with serial_key or with prepay. The prepay
        ' branch first runs Get_activation; both then update the code, copy serial_key into
        ' serial, persist it and lock T_auth.
        If serial_calc = serial_key Then
            update_authority_code()
            serial = serial_key
            write_TO_registry()
            T_auth.Enabled = False
            L_INFO_ICON.Text = "  Updating Licence " & Environment.NewLine & " Please Wait ......"

            ' After 2000 ms Timer1_Tick hides this form and shows F_access.
            Timer1.Interval = 2000
            Timer1.Enabled = True
        ElseIf serial_calc = prepay Then
            Get_activation()
            update_authority_code()
            serial = serial_key
            write_TO_registry()
            T_auth.Enabled = False
            L_INFO_ICON.Text = "  Updating Licence " & Environment.NewLine & " Please Wait ......"

            Timer1.Interval = 2000
            Timer1.Enabled = True

        Else
            L_INFO_ICON.Text = "Invalid Licence" & Environment.NewLine & " Please Enter a valid Authorisation Code"
            ' The invalid branch starts the same timer, so the form still switches to F_access
            ' after two seconds, with T_auth left enabled.
            Timer1.Interval = 2000
            Timer1.Enabled = True

        End If
    End Sub

    Private Sub P_pay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_pay.Click
        checkInternet()
        ' InternetOn is read after checkInternet runs; the browser opens only when it is True.
        If InternetOn = False Then
            L_INFO_ICON.Text = "No Internet Connection available"
        Else


            Dim Ag As String = "&Agent=" + AgCode
            Dim product_lic As String = "&Product=Licence"
            Dim product_ser As String = "&Product=Service"
            ' The query carries serial key, agent code and product; licence_ok selects the licence
            ' purchase page or the service page.
            If licence_ok = False Then
                Process.Start("www.vendor.example/en/paypal.asp?serial=" + serial_key + Ag + product_lic)
            Else
                Process.Start("www.vendor.example/en/paypalotg.asp?serial=" + serial_key + Ag + product_ser)

            End If
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer first makes the switch happen once per start.
        Timer1.Enabled = False
        Me.Hide()
        F_access.Show()
    End Sub

    Private Sub message_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub P_pay_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_pay.MouseHover
        P_pay.Image = My.Resources.PersonalPrefBuyOver2
        L_INFO_ICON.Text = "Buy WelsaNor Personal online using Paypal"
    End Sub

    Private Sub P_pay_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_pay.MouseLeave
        P_pay.Image = My.Resources.PersonalPrefsBuyUp2
        L_INFO_ICON.Text = ""
    End Sub

    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseHover
        PictureBox1.Image = My.Resources.PersonalPrefEmailOver1
        ' When last_app is "fatal", hover and leave leave L_INFO_ICON untouched, so whatever text
        ' it holds is kept.
        If last_app <> "fatal" Then
            L_INFO_ICON.Text = "Contact us "
        End If

    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.Image = My.Resources.PersonalPrefEmailUp2
        If last_app <> "fatal" Then
            L_INFO_ICON.Text = ""
        End If
    End Sub

    Private Sub P_enter_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_enter.MouseHover
        P_enter.Image = My.Resources.PersonalPrefUpdateOver
        L_INFO_ICON.Text = "Saving authorization code"
    End Sub

    Private Sub P_enter_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_enter.MouseLeave
        P_enter.Image = My.Resources.PersonalPrefUpdateUp1
        L_INFO_ICON.Text = ""
    End Sub

    Private Sub P_exit_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_exit.MouseHover
        P_exit.Image = My.Resources.PersonalPrefBackOver1
        If last_app <> "fatal" Then
            L_INFO_ICON.Text = "Return to Login screen "
        End If
    End Sub

    Private Sub P_exit_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_exit.MouseLeave
        P_exit.Image = My.Resources.PersonalPrefBackUp2
        If last_app <> "fatal" Then
            L_INFO_ICON.Text = ""
        End If
    End Sub

    Private Sub L_serial_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_serial.MouseHover
    End Sub

    Private Sub L_serial_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_serial.MouseLeave
        L_INFO_ICON.Text = ""
    End Sub

    Private Sub L_show_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_show.Click
        ' The link's own caption decides the state, so each click flips between serial code and
        ' activation key.
        If L_show.Text = "Show Serial Code" Then
            L_serial.Text = " Serial Code" + Environment.NewLine + serial_key_dash
            L_show.Text = "Show Activation Key"
        Else
            ' When the dashed form is 3 characters or fewer, the plain activation_key is shown
            ' instead.
            If Len(activation_key_dash) <= 3 Then
                L_serial.Text = " Activation Key  " + Environment.NewLine + activation_key
            Else
                L_serial.Text = " Activation Key  " + Environment.NewLine + activation_key_dash
            End If

            L_show.Text = "Show Serial Code"
        End If

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        L_serial.Text = activation_key
    End Sub

    Private Sub L_show_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_show.MouseHover
        L_show.Font = fontbold

    End Sub
    ''' <summary>
    ''' Created once per form and reused by the hover and leave handlers rather than built on every
    ''' event.
    ''' </summary>
    Private fontbold As New Font("Microsoft Sans Serif", 8, System.Drawing.FontStyle.Bold)
    Private fontnobold As New Font("Microsoft Sans Serif", 8, System.Drawing.FontStyle.Regular)

    Private Sub L_show_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_show.MouseLeave
        L_show.Font = fontnobold

    End Sub

    Private Sub L_INFO_ICON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_INFO_ICON.Click

    End Sub

    Private Sub F_licence_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' Records the grab point in form coordinates. MouseMove then shifts the window by the
        ' difference: grabbed at X=50 and moved to X=60 gives Left -= (50 - 60), so Left grows by
        ' 10 and the pointer stays on the same spot.
        mouseX = e.X
        mouseY = e.Y
        mouseAct = True
        Me.Cursor = Cursors.NoMove2D
    End Sub

    Private Sub F_licence_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If mouseAct = True Then
            Me.Left -= (mouseX - e.X)
            Me.Top -= (mouseY - e.Y)
        End If
    End Sub

    Private Sub F_licence_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' Clearing mouseAct stops MouseMove from moving the window.
        mouseAct = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Label2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub
End Class
