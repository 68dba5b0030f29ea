Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts from a data folder and registry it lays out itself, drives the real forms
''' through the module, and closes every form afterwards.
''' </summary>
Public MustInherit Class TestBase
    Implements IDisposable

    Protected ReadOnly DataDir As String = Application.StartupPath & "/data/"

    Friend ReadOnly Property Forms As Global.BelraNia.My.MyProject.MyForms
        Get
            Return Global.BelraNia.My.MyProject.Forms
        End Get
    End Property

    Protected Sub New()
        If IO.Directory.Exists(DataDir) Then IO.Directory.Delete(DataDir, True)
        IO.Directory.CreateDirectory(DataDir)
        IO.File.Copy(Application.StartupPath & "/../../../../src/data/loc.inf", DataDir & "loc.inf")
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\BelraNia", False)
        security_id = "000000"
        password_validation_fail = ""
        cgQuestion = ""
        web_user_pass = ""
        licence_ok = False
        enc_date = 0
    End Sub

    ''' <summary>Calls a form's Private handler as its event would.</summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal handler As String, Optional ByVal sender As Object = Nothing, Optional ByVal e As EventArgs = Nothing)
        target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {If(sender, target), If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>A new account made as a new user makes it: Enter in the retyped password, then the question.</summary>
    Protected Sub NewAccount(ByVal user As String, ByVal pass As String, ByVal answer As String)
        OpenQuestion(user, pass)
        Forms.F_question.ListBox1.SelectedIndex = 1
        Forms.F_question.T_sec_ans.Text = answer
        Raise(Forms.F_question, "P_enter_Click_1")
    End Sub

    ''' <summary>A new user's start as far as the memorable question.</summary>
    Protected Sub OpenQuestion(ByVal user As String, ByVal pass As String)
        set_variable()
        Forms.F_access.T_user.Text = user
        Forms.F_access.T_pass.Text = pass
        Forms.F_access.T_npass.Text = pass
        Raise(Forms.F_access, "T_npass_KeyPress1", Forms.F_access.T_npass, New KeyPressEventArgs(ChrW(13)))
    End Sub

    ''' <summary>A start of the program as far as the login screen, then a login.</summary>
    Protected Sub Login(ByVal user As String, ByVal pass As String)
        set_variable()
        validate_control()
        Forms.F_access.T_user.Text = user
        Forms.F_access.T_pass.Text = pass
        Raise(Forms.F_access, "P_next_Click")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.F_start.Timer3.Enabled = False
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub
End Class
