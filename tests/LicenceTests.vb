''' <summary>
''' Covers the trial licence. Its start date is kept encrypted in the current user's registry, and
''' the days left are shown at each start. It also covers the fatal starts when the control file or
''' the registry entries are gone, and registration. TrialStartedDaysAgo places a test anywhere in
''' the 30-day trial. StartProgram replays a start by firing the start screen's timer, and CountDown
''' ticks the countdown screen until its timer turns itself off, after which the next screen is
''' checked.
''' </summary>
Public Class LicenceTests
    Inherits TestBase

    Private Sub TrialStartedDaysAgo(ByVal days As Integer)
        ' The start date is encrypted with passwd in the same dd MMM yyyy form the program reads,
        ' overwriting the date NewAccount left.
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\BelraNia").SetValue("Start", enc(passwd, Format(Today.AddDays(-days), "dd MMM yyyy")))
    End Sub

    Private Sub StartProgram()
        ' Forms opened by NewAccount are closed first, so the start screen opens fresh.
        Dispose()
        Forms.F_start.Show()
        ' The timer handler is raised directly, so the test never waits for a real interval.
        Raise(Forms.F_start, "Timer3_Tick")
    End Sub

    Private Sub CountDown()
        ' Ends only once Timer1_Tick disables its own timer; if it never did, the loop would not
        ' end.
        Do While Forms.F_time.Timer1.Enabled
            Raise(Forms.F_time, "Timer1_Tick")
        Loop
    End Sub

    <Fact>
    Public Sub TrialStartShowsTheDaysLeftThenTheLoginScreen()
        NewAccount("anna", "secret1", "Paris")
        StartProgram()

        Assert.True(Forms.F_time.Visible)
        ' The expected text keeps its trailing space and CRLF exactly as the form writes it.
        Assert.Equal("Only 30 days left before licence expires " & vbCrLf, Forms.F_time.L_time_left.Text)
        CountDown()
        Assert.True(Forms.F_access.Visible)
        Assert.False(licence_ok)
    End Sub

    <Fact>
    Public Sub ExpiredTrialEndsAtTheLicenceScreen()
        NewAccount("anna", "secret1", "Paris")
        ' Thirty days ago is the last edge: 30 - 30 leaves 0 days, which is already expired.
        TrialStartedDaysAgo(30)
        StartProgram()

        Assert.Equal("Licence expired - Click here to register", Forms.F_time.L_time_left.Text)
        CountDown()
        Assert.True(Forms.F_licence.Visible)
        Assert.False(Forms.F_access.Visible)
        Assert.Equal("fatal", last_app)
    End Sub

    <Fact>
    Public Sub ExpiredTrialKeepsTheNotesClosedAfterAWrongCode()
        NewAccount("anna", "secret1", "Paris")
        TrialStartedDaysAgo(31)
        StartProgram()
        CountDown()
        ' The code entered here was never issued; after its refusal, Timer1_Tick moves on from the
        ' licence screen.
        Forms.F_licence.T_auth.Text = "AB12CD34EF56GH78"
        Raise(Forms.F_licence, "P_enter_Click")
        Raise(Forms.F_licence, "Timer1_Tick")

        Forms.F_access.T_user.Text = "anna"
        Forms.F_access.T_pass.Text = "secret1"
        Raise(Forms.F_access, "P_next_Click")
        ' Right credentials are still refused while the trial is expired, and the notes stay shut.
        Assert.Equal("Licence expired", Forms.F_access.L_INFO_ICON.Text)
        Assert.False(Forms.F_data.Visible)

        Forms.F_access.T_pass.Text = "wrong"
        ' Three wrong tries reach the memorable question, whose right answer is refused in the
        ' same way.
        For i As Integer = 1 To 3
            Raise(Forms.F_access, "P_next_Click")
        Next
        Forms.F_question.ListBox1.SelectedIndex = 1
        Forms.F_question.T_sec_ans.Text = "Paris"
        Raise(Forms.F_question, "P_enter_Click_1")
        Assert.Equal("Licence expired", Forms.F_question.L_INFO_ICON.Text)
        Assert.False(Forms.F_data.Visible)
    End Sub

    <Fact>
    Public Sub DaysLeftAtTheTenAndOneDayEdges()
        NewAccount("anna", "secret1", "Paris")
        TrialStartedDaysAgo(19)
        validate_control()
        Assert.Equal(11, enc_date)
        TrialStartedDaysAgo(20)
        validate_control()
        Assert.Equal(10, enc_date)
        TrialStartedDaysAgo(29)
        validate_control()
        Assert.Equal(1, enc_date)
        TrialStartedDaysAgo(30)
        validate_control()
        Assert.Equal(0, enc_date)
    End Sub

    <Fact>
    Public Sub NewAccountDoesNotRestartTheTrial()
        NewAccount("anna", "secret1", "Paris")
        TrialStartedDaysAgo(25)
        ' After the data is removed and a second user is made, a start date set 25 days back still
        ' yields 5 days, so a new account does not rewrite the trial date.
        delete_prog()
        Dispose()
        NewAccount("bert", "secret2", "Rome")
        validate_control()
        Assert.Equal(5, enc_date)
    End Sub

    <Fact>
    Public Sub MissingControlFileIsFatal()
        NewAccount("anna", "secret1", "Paris")
        IO.File.Delete(DataDir & "control.dat")
        StartProgram()

        Assert.True(Forms.F_licence.Visible)
        Assert.Contains("** Control Files **", Forms.F_licence.L_INFO_ICON.Text)
        Assert.False(Forms.F_licence.T_auth.Visible)
        ' With the code box hidden and Enter disabled, a broken install offers no way to type a
        ' code.
        Assert.False(Forms.F_licence.P_enter.Enabled)
    End Sub

    <Fact>
    Public Sub ControlFileCutShortIsFatal()
        NewAccount("anna", "secret1", "Paris")
        Using f As New IO.FileStream(DataDir & "control.dat", IO.FileMode.Open)
            ' Cutting the file short, rather than removing it, must fail the same way.
            f.SetLength(2025)
        End Using
        StartProgram()

        Assert.Contains("** Control Files **", Forms.F_licence.L_INFO_ICON.Text)
    End Sub

    <Fact>
    Public Sub MissingRegistryEntriesAreFatal()
        NewAccount("anna", "secret1", "Paris")
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\BelraNia")
        StartProgram()

        Assert.True(Forms.F_licence.Visible)
        Assert.Contains("** Registry Entries **", Forms.F_licence.L_INFO_ICON.Text)
        Assert.False(Forms.F_licence.T_auth.Visible)
    End Sub

    <Fact>
    Public Sub RegistrationShowsTheSerialAndRefusesACodeNotIssuedForIt()
        NewAccount("anna", "secret1", "Paris")
        StartProgram()
        CountDown()
        ' The register button on the login screen opens the licence screen.
        Raise(Forms.F_access, "P_reg_Click")

        Assert.True(Forms.F_licence.Visible)
        ' The serial is four groups of four word characters joined by dashes, under a heading with
        ' an optional CR before the LF.
        Assert.Matches("^ Serial Code\r?\n\w{4}-\w{4}-\w{4}-\w{4}$", Forms.F_licence.L_serial.Text)
        ' L_show toggles between the activation key and the serial, so the second click shows the
        ' serial again.
        Raise(Forms.F_licence, "L_show_Click")
        Assert.StartsWith(" Activation Key", Forms.F_licence.L_serial.Text)
        Raise(Forms.F_licence, "L_show_Click")
        Assert.Contains(serial_key_dash, Forms.F_licence.L_serial.Text)
        Raise(Forms.F_licence, "L_serial_Click")
        ' Clicking the serial copies serial_key, the form without dashes, to the clipboard.
        Assert.Equal(serial_key, Clipboard.GetText())

        Assert.True(Forms.F_licence.T_auth.Visible)
        ' Ten characters leave Enter disabled; the sixteen-character serial enables it, yet the
        ' serial is refused because it is not a key issued for it.
        Forms.F_licence.T_auth.Text = "0123456789"
        Assert.False(Forms.F_licence.P_enter.Enabled)
        Forms.F_licence.T_auth.Text = serial_key
        Assert.True(Forms.F_licence.P_enter.Enabled)
        Raise(Forms.F_licence, "P_enter_Click")
        Assert.StartsWith("Invalid Licence", Forms.F_licence.L_INFO_ICON.Text)
        Raise(Forms.F_licence, "Timer1_Tick")
        Assert.True(Forms.F_access.Visible)

        validate_control()
        Assert.False(licence_ok)
    End Sub
End Class
