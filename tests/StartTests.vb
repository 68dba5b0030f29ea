''' <summary>
''' Checks that a first start with an empty data folder lands on the new-user login with its retype
''' box, and that hover help on that screen shows the right text.
''' </summary>
Public Class StartTests
    Inherits TestBase

    <Fact>
    Public Sub FreshInstallStartsAtTheLoginScreenOfANewUser()
        Forms.F_start.Show()
        Raise(Forms.F_start, "Timer3_Tick")

        Assert.True(new_user)
        Assert.True(Forms.F_access.Visible)
        Assert.True(Forms.F_access.T_npass.Visible)
        Assert.Equal("Version 1.0", Forms.F_start.L_ver.Text)
    End Sub

    <Fact>
    Public Sub HoverOverALoginControlShowsItsHelp()
        set_variable()
        Raise(Forms.F_access, "T_user_MouseHover1", Forms.F_access.T_user)

        Assert.Equal("Type your username", Forms.F_access.L_INFO_ICON.Text)
        Assert.Equal("", F_msg("F_access NoSuchControl"))
    End Sub
End Class
