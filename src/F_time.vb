''' <summary>
''' Counts down a shared wait counter on this form, showing each new value, then hands control to
''' another form once the count runs out. Timer1 does the counting, and Timer2 re-arms it at 200 ms,
''' so the two timers keep each other running until the count ends. The picture button opens a
''' purchase page carrying the serial key and agent code. It also saves the serial key into the
''' control file.
''' </summary>
Public Class F_time
    ''' <summary>
    ''' Flipped on every Timer1 tick while the countdown is still running.
    ''' </summary>
    Dim on_off As Boolean = True
    Private Sub F_time_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click

    End Sub

    Private Sub F_time_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Opacity = 1
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The counter stops at 1, not 0. For example, starting from 3, the first tick shows 2 and
        ' keeps going; the next tick shows 1, fails the test below, and ends the countdown.
        wait_count = wait_count - 1
        L_count.Text = wait_count.ToString
        L_count.Refresh()
        If (wait_count > 1) Then
            If (on_off = False) Then

                L_time_left.Visible = True
                on_off = True
            Else
                L_time_left.Visible = True
                on_off = False
            End If

            Timer2.Interval = 200
            Timer2.Enabled = True
        Else : val_control = True
            Timer1.Enabled = False
            Timer2.Enabled = False

            ' A positive enc_date leads to the access form. Anything else leads to the licence
            ' form, with last_app set to "fatal".
            If (enc_date > 0) Then
                F_access.Show()
                F_access.Refresh()
                Me.Hide()
                Exit Sub
            End If
            Me.Hide()
            F_licence.Show()
            F_licence.Refresh()
            last_app = "fatal"

        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub L_time_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_time_left.Click

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer2_Tick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Sets Timer1 to 200 ms for every tick after the first.
        Timer1.Interval = 200
        Timer1.Enabled = True
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim agentParam As String
        Dim secureFile As String


        ' checkInternet sets InternetOn. With no connection, only the label changes, and nothing
        ' is opened or written.
        Call checkInternet()

        If (InternetOn = False) Then
            L_time_left.Text = "No Internet connection available"
            Exit Sub
        End If

        agentParam = "&Agent=" + AgCode
        secureFile = "&Product=Licence"

        Call Process.Start("www.licensing.example/paypal.asp?serial=" + serial_key + agentParam + secureFile)


        Dim sw As New Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString(4)

        FileOpen(2, file_ctrl, OpenMode.Binary)
        ' The serial's length is stored as four digits, so 16 characters becomes "0016". It goes
        ' at byte 2000, and the key itself goes at byte 2020.
        sw.Value = Microsoft.VisualBasic.Compatibility.VB6.Format(Len(serial_key), "0000")
        FilePut(2, sw.Value, 2000)
        FilePut(2, serial_key, 2020)

        FileClose(2)


    End Sub


    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseHover
        PictureBox1.Image = My.Resources.RegBuyOver
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.Image = My.Resources.RegBuyUp
    End Sub


    Private Sub L_count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_count.Click

    End Sub
End Class
