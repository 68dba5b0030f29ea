''' <summary>
''' Exercises the options screen: which note views are shown, the date and next-day locks that stop
''' the program at start, and the login history. NewAccountWithOptions makes an account, opens the
''' notes and then the options, and ticks any boxes passed in. Save presses Enter on the options.
''' After Dispose, a Login or set_variable plays the next start, so each test checks the saved
''' choices coming back from disk.
''' </summary>
Public Class OptionsTests
    Inherits TestBase

    Private Sub OpenOptions()
        Raise(Forms.F_data, "P_preference_Click_1")
    End Sub

    Private Sub OpenUtilities()
        OpenOptions()
        Raise(Forms.F_preference, "P_util_Click")
    End Sub

    ''' <summary>
    ''' Boxes are ticked only after the options screen is open, so they belong to the shown form;
    ''' calling with no boxes ticks none.
    ''' </summary>
    Private Sub NewAccountWithOptions(ByVal ParamArray boxes() As CheckBox)
        NewAccount("anna", "secret1", "Paris")
        Raise(Forms.F_qanswer, "P_enter_Click_1")
        OpenOptions()
        For Each box As CheckBox In boxes
            box.Checked = True
        Next
    End Sub

    Private Sub Save()
        Raise(Forms.F_preference, "P_enter_Click")
    End Sub

    Private Sub LockUntil(ByVal day As Date)
        ' The date box is ticked before the date is set; the test below expects its caption to
        ' name the chosen day.
        Forms.F_preference.CB_date.Checked = True
        Forms.F_preference.MonthCalendar1.SetDate(day)
    End Sub

    <Fact>
    Public Sub TickedViewsShowTheirButtonsAndStayAfterARestart()
        NewAccountWithOptions()
        Forms.F_preference.CB_online.Checked = True
        Forms.F_preference.CB_PDa.Checked = True
        Forms.F_preference.CB_WAP.Checked = True
        Save()
        Assert.True(Forms.F_data.Pi_web.Visible And Forms.F_data.Pi_WAP.Visible And Forms.F_data.Pi_PDA.Visible)
        OpenUtilities()
        ' The upload and PDA links on the utilities screen follow the same ticked views.
        Assert.True(Forms.F_Action.L_uplink.Visible And Forms.F_Action.L_pda_move.Visible)
        Dispose()

        Login("anna", "secret1")
        Assert.True(Forms.F_data.Pi_web.Visible And Forms.F_data.Pi_WAP.Visible And Forms.F_data.Pi_PDA.Visible)
        OpenUtilities()
        Assert.True(Forms.F_Action.L_uplink.Visible And Forms.F_Action.L_pda_move.Visible)
        ' Going back from utilities reopens the options with the saved boxes still ticked.
        Raise(Forms.F_Action, "P_next_Click")
        Assert.True(Forms.F_preference.CB_online.Checked And Forms.F_preference.CB_PDa.Checked And Forms.F_preference.CB_WAP.Checked)
        Forms.F_preference.CB_online.Checked = False
        Forms.F_preference.CB_PDa.Checked = False
        Forms.F_preference.CB_WAP.Checked = False
        Save()
        ' Unticking all three and saving hides every view button and both utility links.
        Assert.False(Forms.F_data.Pi_web.Visible Or Forms.F_data.Pi_WAP.Visible Or Forms.F_data.Pi_PDA.Visible)
        OpenUtilities()
        Assert.False(Forms.F_Action.L_uplink.Visible Or Forms.F_Action.L_pda_move.Visible)
    End Sub

    <Fact>
    Public Sub DateLockShowsAtTheNextStartAndEndsTheProgram()
        NewAccountWithOptions()
        LockUntil(Today.AddDays(3))
        Assert.Equal("Lock program until " & Format(Today.AddDays(3), "dd MMM yyyy"), Forms.F_preference.CB_date.Text)
        Save()
        Dispose()

        ' Only Show is called, with no timer raised, so the lock must already be applied while the
        ' start screen loads: Timer3 runs and Timer1 does not.
        Forms.F_start.Show()
        Assert.True(Forms.F_start.L_date_usage.Visible)
        Assert.EndsWith(Format(Today.AddDays(3), "dd MMM yyyy"), Forms.F_start.L_date_usage.Text)
        Assert.True(Forms.F_start.Timer3.Enabled)
        Assert.False(Forms.F_start.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub PastLockDateLocksNothing()
        NewAccountWithOptions()
        ' A lock date of today counts as passed, so the next start neither shows the label nor
        ' starts Timer3.
        LockUntil(Today)
        Save()
        Dispose()

        set_variable()
        Assert.False(Forms.F_start.Timer3.Enabled)
        Assert.False(Forms.F_start.L_date_usage.Visible)
    End Sub

    <Fact>
    Public Sub BothLocksTickedSavesOnlyTheDateLock()
        ' With both locks ticked, only the date lock is saved, stored as the strings "False" and
        ' "True".
        NewAccountWithOptions(Forms.F_preference.CB_Day)
        LockUntil(Today.AddDays(3))
        Save()
        Dispose()

        Login("anna", "secret1")
        Assert.Equal("False", pref_next_day)
        Assert.Equal("True", pref_next_date)
        OpenOptions()
        Assert.False(Forms.F_preference.CB_Day.Checked)
        Assert.True(Forms.F_preference.CB_date.Checked)
    End Sub

    <Fact>
    Public Sub DayLockComesWithTheThirdWrongLoginAndHoldsAtTheNextStart()
        NewAccountWithOptions(Forms.F_preference.CB_Day)
        Save()
        Dispose()

        Login("anna", "wrong")
        Login("anna", "wrong")
        Assert.False(Forms.F_start.Timer3.Enabled)
        ' With the next-day lock, the third wrong login goes back to the start screen with Timer3
        ' running instead of asking the question.
        Login("anna", "wrong")
        Assert.True(Forms.F_start.Visible)
        Assert.True(Forms.F_start.Timer3.Enabled)
        Assert.False(Forms.F_question.Visible)
        Dispose()

        ' The lock survives a restart and names tomorrow's date.
        set_variable()
        Assert.True(Forms.F_start.Timer3.Enabled)
        Assert.EndsWith(Format(Today.AddDays(1), "dd MMM yyyy"), Forms.F_start.L_date_usage.Text)
    End Sub

    <Fact>
    Public Sub HistoryListsEachLoginNewestFirstAndBackReturnsToOptions()
        NewAccount("anna", "secret1", "Paris")
        Dispose()
        ' One failed and one right login give exactly two history rows, the newest in row 0.
        Login("anna", "wrong")
        Login("anna", "secret1")
        OpenOptions()
        Raise(Forms.F_preference, "P_history_Click")

        Assert.True(Forms.F_log_hist.Visible)
        Assert.Equal(2, Forms.F_log_hist.DG_audit.Rows.Count)
        ' Cells(2) holds the outcome and Cells(0) the day in dd MMM yyyy form.
        Assert.Equal("OK", Forms.F_log_hist.DG_audit.Rows(0).Cells(2).Value)
        Assert.Equal("Failed", Forms.F_log_hist.DG_audit.Rows(1).Cells(2).Value)
        Assert.Equal(Format(Today, "dd MMM yyyy"), Forms.F_log_hist.DG_audit.Rows(0).Cells(0).Value)
        Raise(Forms.F_log_hist, "P_enter_Click_1")
        Assert.True(Forms.F_preference.Visible)
    End Sub
End Class
