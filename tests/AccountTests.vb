''' <summary>
''' Drives the account screens end to end. It covers making a user through the retyped password and
''' the memorable question, logging in, counting wrong logins, and notes kept across restarts. State
''' is built with the base class helpers NewAccount, OpenQuestion and Login. Dispose closes every
''' form, so the next Login behaves like a fresh program start against the same data folder. Module
''' variables such as password_validation_fail, fav_line and fav_ans are read or set directly where
''' the forms leave nothing visible to assert on.
''' </summary>
Public Class AccountTests
    Inherits TestBase

    <Fact>
    Public Sub NewAccountIsWrittenAndSummedUpThenContinueOpensTheNotes()
        OpenQuestion("anna", "secret1")
        ' Pressing Enter on the question screen before any question is chosen must only prompt,
        ' and must not write user.par yet.
        Raise(Forms.F_question, "P_enter_Click_1")
        Assert.False(IO.File.Exists(DataDir & "user.par"))
        Assert.Equal("Pick a memorable question", Forms.F_question.L_INFO_ICON.Text)

        ' NewAccount repeats OpenQuestion and then picks list index 1 with the answer, so this
        ' second pass is the one that writes the account.
        NewAccount("anna", "secret1", "Paris")

        Assert.True(IO.File.Exists(DataDir & "user.par"))
        Assert.True(Forms.F_qanswer.Visible)
        Assert.Equal("anna", Forms.F_qanswer.L_user.Text)
        ' The mask is fifteen asterisks whatever the password, so the seven characters of
        ' "secret1" do not show through its length.
        Assert.Equal("***************", Forms.F_qanswer.L_password.Text)
        ' Index 1 of the question list is expected to read "Place of birth"; the edit test below
        ' uses index 3, "Name of first pet".
        Assert.Equal("Place of birth", Forms.F_qanswer.L_1.Text)
        Assert.Equal("Paris", Forms.F_qanswer.L_2.Text)

        Raise(Forms.F_qanswer, "P_enter_Click_1")
        Assert.True(Forms.F_data.Visible)
    End Sub

    <Fact>
    Public Sub RetypedPasswordThatDiffersIsClearedAndNothingIsWritten()
        set_variable()
        Forms.F_access.T_user.Text = "anna"
        Forms.F_access.T_pass.Text = "secret1"
        Forms.F_access.T_npass.Text = "secret2"
        ' A retyped password that differs must clear only the retyped box and stop there, before
        ' the question screen or any file.
        Raise(Forms.F_access, "P_next_Click")

        Assert.Equal("", Forms.F_access.T_npass.Text)
        Assert.False(Forms.F_question.Visible)
        Assert.False(IO.File.Exists(DataDir & "user.par"))
    End Sub

    <Fact>
    Public Sub EditReplacesTheQuestionAndAnswerAndOpensTheNotes()
        NewAccount("anna", "secret1", "Paris")
        ' Exit on the summary leads back to choosing a question, which is then answered again with
        ' index 3 and "Rex".
        Raise(Forms.F_qanswer, "P_exit_Click")
        Forms.F_question.ListBox1.SelectedIndex = 3
        Forms.F_question.T_sec_ans.Text = "Rex"
        Raise(Forms.F_question, "P_enter_Click_1")
        Assert.True(Forms.F_data.Visible)

        ' After a simulated restart, validate_question is called directly with the new question
        ' and answer; reaching the notes proves the edited pair was stored in place of the first.
        Dispose()
        set_variable()
        validate_control()
        fav_line = "Name of first pet"
        fav_ans = "Rex"
        validate_question()
        Assert.True(Forms.F_data.Visible)
    End Sub

    <Fact>
    Public Sub RightLoginOpensTheNotesAndAWrongOneSaysSo()
        NewAccount("anna", "secret1", "Paris")
        Dispose()

        ' Each Login reruns set_variable and validate_control, so every attempt is a separate
        ' program start against the saved account.
        Login("anna", "wrong")
        Assert.StartsWith("Wrong username or password", Forms.F_access.L_INFO_ICON.Text)
        Assert.False(Forms.F_data.Visible)

        Login("anna", "secret1")
        Assert.True(Forms.F_data.Visible)
        Assert.False(Forms.F_access.Visible)
    End Sub

    <Fact>
    Public Sub ThirdWrongLoginInARowAsksTheMemorableQuestion()
        NewAccount("anna", "secret1", "Paris")
        Dispose()
        Login("anna", "wrong")
        Login("anna", "wrong")
        Assert.False(Forms.F_question.Visible)
        Login("anna", "wrong")
        Assert.True(Forms.F_question.Visible)
        ' The third failure in a row sets password_validation_fail to "YES" and switches to the
        ' question screen instead of the login.
        Assert.Equal("YES", password_validation_fail)

        Forms.F_question.ListBox1.SelectedIndex = 1
        Forms.F_question.T_sec_ans.Text = "London"
        ' A wrong answer keeps the same question screen open, so the right answer can be tried
        ' again without logging in.
        Raise(Forms.F_question, "P_enter_Click_1")
        Assert.Equal("That is not the answer to your memorable question", Forms.F_question.L_INFO_ICON.Text)
        Assert.False(Forms.F_data.Visible)

        Forms.F_question.T_sec_ans.Text = "Paris"
        Raise(Forms.F_question, "P_enter_Click_1")
        Assert.True(Forms.F_data.Visible)
    End Sub

    <Fact>
    Public Sub RightLoginBetweenWrongOnesStartsTheCountAgain()
        NewAccount("anna", "secret1", "Paris")
        Dispose()
        Login("anna", "wrong")
        Login("anna", "wrong")
        ' Three wrong logins still reach the question even though each Login reruns set_variable,
        ' so the count outlives a restart; here the right login is what starts the count over, and
        ' one more wrong try leaves the question hidden.
        Login("anna", "secret1")
        Dispose()
        Login("anna", "wrong")
        Assert.False(Forms.F_question.Visible)
    End Sub

    <Fact>
    Public Sub NotesOfEveryViewAreSavedEncryptedAndBackAfterARestart()
        NewAccount("anna", "secret1", "Paris")
        Raise(Forms.F_qanswer, "P_enter_Click_1")
        ' The comma, embedded quotes and, below, the CRLF check that characters able to split a
        ' stored field come back unchanged.
        Forms.F_data.T_data.Text = "computer wombat, with ""quotes"""
        Forms.F_data.T_data_web.Text = "web wombat"
        Forms.F_data.T_wap.Text = "phone wombat"
        Forms.F_data.T_pda.Text = "pda wombat" & vbCrLf & "second line"
        Raise(Forms.F_data, "P_enter_Click")
        Dispose()

        ' Every file in the data folder is searched for the plain word, so none of the four views
        ' is kept readable on disk.
        For Each file As String In IO.Directory.GetFiles(DataDir)
            Assert.DoesNotContain("wombat", IO.File.ReadAllText(file))
        Next
        Login("anna", "secret1")
        Assert.Equal("computer wombat, with ""quotes""", Forms.F_data.T_data.Text)
        Assert.Equal("web wombat", Forms.F_data.T_data_web.Text)
        Assert.Equal("phone wombat", Forms.F_data.T_wap.Text)
        Assert.Equal("pda wombat" & vbCrLf & "second line", Forms.F_data.T_pda.Text)
    End Sub

    <Fact>
    Public Sub FormattedNotesKeepTheirFormattingAfterARestartAndASecondSave()
        NewAccount("anna", "secret1", "Paris")
        Raise(Forms.F_qanswer, "P_enter_Click_1")
        ' Only the two rich-text views carry formatting; the whole text is made bold at 14 points.
        For Each box As RichTextBox In {Forms.F_data.T_data, Forms.F_data.T_data_web}
            box.Text = "PC apples 7"
            box.SelectAll()
            box.SelectionFont = New Font(box.Font.FontFamily, 14, FontStyle.Bold)
        Next
        Raise(Forms.F_data, "P_enter_Click")
        Dispose()

        Login("anna", "secret1")
        AssertBold14()
        ' Saving again after the reload checks that formatting read back in is written out intact
        ' a second time.
        Raise(Forms.F_data, "P_enter_Click")
        Dispose()
        ' Three wrong logins and the right answer open the notes by the question path, which must
        ' load the formatting as well.
        For i As Integer = 1 To 3
            Login("anna", "wrong")
        Next
        Forms.F_question.ListBox1.SelectedIndex = 1
        Forms.F_question.T_sec_ans.Text = "Paris"
        Raise(Forms.F_question, "P_enter_Click_1")
        AssertBold14()
    End Sub

    ''' <summary>
    ''' SelectionFont.Size is a Single, so CInt rounds it before the comparison with 14.
    ''' </summary>
    Private Sub AssertBold14()
        For Each box As RichTextBox In {Forms.F_data.T_data, Forms.F_data.T_data_web}
            Assert.Equal("PC apples 7", box.Text)
            box.SelectAll()
            Assert.True(box.SelectionFont.Bold)
            Assert.Equal(14, CInt(box.SelectionFont.Size))
        Next
    End Sub
End Class
