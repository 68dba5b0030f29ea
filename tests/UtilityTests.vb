''' <summary>
''' Drives the utilities screen reached from the options: copying the data folder elsewhere,
''' deleting the person's data, writing PDA notes to a sync folder, uploading web and phone notes
''' over FTP, and the registration e-mail screen. Each test gets its own temporary folder, Outside,
''' made in the constructor after the base class has rebuilt the data folder. SetLocField can point
''' fields of loc.inf at that folder before the account is made. OpenUtilities saves four notes
''' holding a known word, so any written file can be searched for it.
''' </summary>
Public Class UtilityTests
    Inherits TestBase

    ''' <summary>
    ''' The Guid in "N" form gives each test instance a folder of its own.
    ''' </summary>
    Private ReadOnly Outside As String = IO.Path.Combine(IO.Path.GetTempPath(), "utility-test-" & Guid.NewGuid.ToString("N"))

    Public Sub New()
        IO.Directory.CreateDirectory(Outside)
    End Sub

    ''' <summary>One field of the test's own loc.inf (1 is the first).</summary>
    Private Sub SetLocField(ByVal field As Integer, ByVal value As String)
        Dim lines() As String = IO.File.ReadAllLines(DataDir & "loc.inf")
        ' Each line of loc.inf is one field: SetLocField(14, Outside), for example, replaces the
        ' fourteenth line with the folder path in double quotes.
        lines(field - 1) = """" & value & """"
        IO.File.WriteAllLines(DataDir & "loc.inf", lines)
    End Sub

    Private Sub OpenUtilities()
        NewAccount("anna", "secret1", "Paris")
        Raise(Forms.F_qanswer, "P_enter_Click_1")
        Forms.F_data.T_data.Text = "computer wombat"
        Forms.F_data.T_data_web.Text = "web wombat"
        Forms.F_data.T_wap.Text = "phone wombat"
        Forms.F_data.T_pda.Text = "pda wombat"
        Raise(Forms.F_data, "P_enter_Click")
        Raise(Forms.F_data, "P_preference_Click_1")
        Raise(Forms.F_preference, "P_util_Click")
    End Sub

    ''' <summary>Presses a button of the folder dialog once it is open.</summary>
    Private Sub AnswerFolderDialog(ByVal button As String)
        ' The folder dialog is modal, so P_enter_Click blocks until it closes. This UI-thread
        ' timer keeps firing inside the dialog's message loop, checking every 200 ms for the
        ' "Browse For Folder" window before clicking the named button. It must therefore be
        ' started before the handler is raised.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = "Browse For Folder")
                               If dialog Is Nothing Then Exit Sub
                               t.Stop()
                               dialog.Controls.OfType(Of Button).First(Function(b) b.Text = button).PerformClick()
                           End Sub
        t.Start()
    End Sub

    <Fact>
    Public Sub CopyToAFolderCopiesTheDataWhole()
        OpenUtilities()
        Raise(Forms.F_Action, "L_move_Click_1")
        ' SelectedPath is set beforehand, so OK accepts Outside as the target.
        Forms.F_action_c.FolderBrowserDialog1.SelectedPath = Outside
        AnswerFolderDialog("OK")
        Raise(Forms.F_action_c, "P_enter_Click")

        For Each file As String In IO.Directory.GetFiles(DataDir)
            ' Every data file must arrive byte for byte under a "data" subfolder of the chosen
            ' folder, with the same name.
            Assert.Equal(IO.File.ReadAllBytes(file), IO.File.ReadAllBytes(IO.Path.Combine(Outside, "data", IO.Path.GetFileName(file))))
        Next
        Assert.StartsWith("Your data is copied to", Forms.F_action_c.L_go.Text)
        ' The result timer returns to the utilities screen.
        Raise(Forms.F_action_c, "Timer1_Tick")
        Assert.True(Forms.F_Action.Visible)
    End Sub

    <Fact>
    Public Sub CancelledFolderDialogCopiesNothing()
        OpenUtilities()
        Raise(Forms.F_Action, "L_move_Click_1")
        Forms.F_action_c.FolderBrowserDialog1.SelectedPath = Outside
        AnswerFolderDialog("Cancel")
        Raise(Forms.F_action_c, "P_enter_Click")

        ' Cancel leaves the chosen folder completely empty.
        Assert.Empty(IO.Directory.GetFileSystemEntries(Outside))
    End Sub

    <Fact>
    Public Sub DeleteRemovesThePersonsDataAndTheNextStartIsANewUsers()
        OpenUtilities()
        Assert.True(Forms.F_Action.L_delete.Visible)
        Raise(Forms.F_Action, "L_delete_Click")
        Raise(Forms.F_action_c, "P_enter_Click")
        ' After the delete and a save, only the program's three own files remain; names are sorted
        ' so the comparison does not depend on directory order.
        Raise(Forms.F_data, "P_enter_Click")

        Assert.Equal({"activation.dat", "control.dat", "loc.inf"}, IO.Directory.GetFileSystemEntries(DataDir).Select(Function(f) IO.Path.GetFileName(f)).OrderBy(Function(f) f))
        Dispose()
        set_variable()
        Assert.True(new_user)
    End Sub

    <Fact>
    Public Sub PdaNotesGoToTheSyncFolderProtectedByTheCodeWhichIsKept()
        ' Field 14 of loc.inf is the PDA sync folder.
        SetLocField(14, Outside)
        OpenUtilities()
        Raise(Forms.F_Action, "L_pda_move_Click")
        Assert.Equal("", Forms.F_action_c.T_pda_sec.Text)
        Forms.F_action_c.T_pda_sec.Text = "4711"
        Raise(Forms.F_action_c, "P_enter_Click")

        Dim written As String = IO.File.ReadAllText(IO.Path.Combine(Outside, "notes.pda"))
        Assert.DoesNotContain("wombat", written)
        ' notes.pda holds one quoted string encrypted with the typed code; whitespace and quotes
        ' are trimmed before decrypting with "4711".
        Assert.Equal("pda wombat", dec("4711", written.Trim().Trim(""""c)))
        Raise(Forms.F_action_c, "Timer1_Tick")
        Raise(Forms.F_Action, "L_pda_move_Click")
        ' The code is kept and offered again the next time.
        Assert.Equal("4711", Forms.F_action_c.T_pda_sec.Text)
    End Sub

    <Fact>
    Public Sub PdaWithoutACodeOrFolderWritesNothing()
        ' The folder named here does not exist, so the error names the path and nothing is
        ' written.
        SetLocField(14, IO.Path.Combine(Outside, "gone"))
        OpenUtilities()
        Raise(Forms.F_Action, "L_pda_move_Click")
        Forms.F_action_c.T_pda_sec.Text = "4711"
        Raise(Forms.F_action_c, "P_enter_Click")
        Assert.Equal("The PDA folder " & IO.Path.Combine(Outside, "gone") & " is not there", Forms.F_action_c.L_go.Text)

        SetLocField(14, Outside)
        Dispose()
        OpenUtilities()
        Raise(Forms.F_Action, "L_pda_move_Click")
        ' With no code typed, nothing is written and loc.inf records "None".
        Raise(Forms.F_action_c, "P_enter_Click")
        Assert.Equal("No PDA access code: nothing is written", Forms.F_action_c.L_go.Text)
        Assert.Empty(IO.Directory.GetFileSystemEntries(Outside))
        Assert.Contains("""None""", IO.File.ReadAllText(DataDir & "loc.inf"))
    End Sub

    <Fact>
    Public Sub UploadSendsTheWebAndPhoneNotesNamedByTheIdentityCode()
        ' A random port between 20000 and 29999 makes clashes unlikely. The write-enabled
        ' pyftpdlib server serves Outside, and the pause gives it time to start listening.
        Dim port As Integer = New Random().Next(20000, 30000)
        Dim ftp As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m pyftpdlib -i 127.0.0.1 -p " & port & " -w -d " & Outside) With {.UseShellExecute = False, .RedirectStandardError = True})
        Try
            Threading.Thread.Sleep(1500)
            ' Field 3 of loc.inf is the upload address.
            SetLocField(3, "ftp://127.0.0.1:" & port & "/")
            OpenUtilities()
            Raise(Forms.F_Action, "L_uplink_Click")
            ' The six-digit identity code names the uploaded file, code.txt.
            Dim code As String = Forms.F_action_c.L_security.Text
            Assert.Matches("^\d{6}$", code)
            Raise(Forms.F_action_c, "P_enter_Click")

            ' The upload is one line of comma-separated quoted fields: web_user_pass, then the web
            ' and phone notes encrypted with passwd.
            Dim sent() As String = IO.File.ReadAllText(IO.Path.Combine(Outside, code & ".txt")).Trim().Split(","c).Select(Function(f) f.Trim(""""c)).ToArray()
            Assert.Equal(web_user_pass, sent(0))
            Assert.Equal("web wombat", dec(passwd, sent(1)))
            Assert.Equal("phone wombat", dec(passwd, sent(2)))

            Dispose()
            Login("anna", "secret1")
            Raise(Forms.F_data, "P_preference_Click_1")
            Raise(Forms.F_preference, "P_util_Click")
            Raise(Forms.F_Action, "L_uplink_Click")
            ' After a restart the same identity code is shown again.
            Assert.Equal(code, Forms.F_action_c.L_security.Text)
        Finally
            ' Killing the server in Finally stops it even when an assertion fails.
            ftp.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub EmailScreenShowsTheSerialAndOffersSendForAnAddress()
        NewAccount("anna", "secret1", "Paris")
        Raise(Forms.F_access, "P_reg_Click")
        Raise(Forms.F_licence, "PictureBox1_Click_1")

        Assert.True(Forms.F_email.Visible)
        Assert.Contains(serial_key_dash, Forms.F_email.L_serial.Text)
        Forms.F_email.T_from.Text = "a@b.exam"
        ' One more character on the address is enough to make the send button appear.
        Assert.False(Forms.F_email.P_send.Visible)
        Forms.F_email.T_from.Text = "a@b.examp"
        Assert.True(Forms.F_email.P_send.Visible)

        Forms.F_email.T_from.Text = "anna"
        ' Enter with no valid address keeps the screen open and warns about the e-mail address.
        Raise(Forms.F_email, "T_from_KeyPress1", Forms.F_email.T_from, New KeyPressEventArgs(ChrW(13)))
        Assert.True(Forms.F_email.Visible)
        Assert.Contains("e-mail address", Forms.F_email.L_INFO_ICON.Text)
    End Sub
End Class
