''' <summary>
''' Covers the file vault opened from the notes screen. On Save, an added file is moved out of its
''' folder and kept encrypted in the data folder's vault, and a restored file comes back with its
''' bytes. The add button follows the licence. OpenFiles sets licence_ok directly after making the
''' account. AddFile acts for the open-file dialog by setting its file name and raising its FileOk
''' handler. Restart logs in again, after which the add button follows the real, unregistered
''' licence.
''' </summary>
Public Class VaultTests
    Inherits TestBase

    ''' <summary>
    ''' AddFile makes the subfolders with CreateDirectory, which creates Outside along the way.
    ''' </summary>
    Private ReadOnly Outside As String = IO.Path.Combine(IO.Path.GetTempPath(), "vault-test-" & Guid.NewGuid.ToString("N"))

    Private Sub OpenFiles(ByVal licensed As Boolean)
        NewAccount("anna", "secret1", "Paris")
        Raise(Forms.F_qanswer, "P_enter_Click_1")
        licence_ok = licensed
        Raise(Forms.F_data, "PictureBox2_Click")
    End Sub

    Private Function AddFile(ByVal folder As String, ByVal name As String, ByVal text As String) As String
        IO.Directory.CreateDirectory(IO.Path.Combine(Outside, folder))
        Dim path As String = IO.Path.Combine(Outside, folder, name)
        IO.File.WriteAllText(path, text)
        Forms.F_files.OpenFileDialog1.FileName = path
        ' A new CancelEventArgs leaves Cancel False, as an accepted dialog would.
        Raise(Forms.F_files, "OpenFileDialog1_FileOk", Forms.F_files.OpenFileDialog1, New ComponentModel.CancelEventArgs())
        Return path
    End Function

    Private Sub Restore(ByVal row As Integer)
        ' The current cell picks the row that the restore acts on.
        Forms.F_files.DataGridView1.CurrentCell = Forms.F_files.DataGridView1.Rows(row).Cells(0)
        Raise(Forms.F_files, "P_restore_Click_1")
    End Sub

    Private Sub Restart()
        Dispose()
        Login("anna", "secret1")
        Raise(Forms.F_data, "PictureBox2_Click")
    End Sub

    Private ReadOnly Property VaultFiles As String()
        Get
            ' GetFiles throws if the vault folder does not exist yet.
            Return IO.Directory.GetFiles(DataDir & "vault")
        End Get
    End Property

    <Fact>
    Public Sub UnlicensedSeesTheEmptyGridWithoutAddAndIsToldToBuy()
        OpenFiles(False)

        Assert.True(Forms.F_files.Visible)
        ' At least six columns are needed because Cells(5) holds the status.
        Assert.True(Forms.F_files.DataGridView1.ColumnCount >= 6)
        Assert.Equal(0, Forms.F_files.DataGridView1.Rows.Count)
        Assert.False(Forms.F_files.P_add.Visible)
        Raise(Forms.F_files, "DataGridView1_MouseHover", Forms.F_files.DataGridView1)
        Assert.Equal("BUY WelsaNor Personal to use the File Vault", Forms.F_files.L_info_icon.Text)
    End Sub

    <Fact>
    Public Sub AddedFileIsMovedIntoTheVaultEncryptedAndListedAfterARestart()
        OpenFiles(True)
        Assert.True(Forms.F_files.P_add.Visible)
        Dim path As String = AddFile("a", "plan.txt", "secret plan")

        ' Before the save the status starts with "A"; after a restart it reads "Secured".
        Assert.StartsWith("A", Forms.F_files.DataGridView1.Rows(0).Cells(5).Value)
        Assert.True(Forms.F_files.P_save.Visible)
        Raise(Forms.F_files, "P_save_Click")

        ' The original is removed only by the save, not by adding the file.
        Assert.False(IO.File.Exists(path))
        Assert.Single(VaultFiles)
        Raise(Forms.F_files, "P_exit_Click")
        Raise(Forms.F_data, "PictureBox2_Click")
        Assert.Equal(1, Forms.F_files.DataGridView1.Rows.Count)
        Assert.DoesNotContain("secret plan", IO.File.ReadAllText(VaultFiles(0)))
        Restart()
        Assert.Equal(1, Forms.F_files.DataGridView1.Rows.Count)
        Assert.Equal("plan.txt", Forms.F_files.DataGridView1.Rows(0).Cells(0).Value)
        Assert.Equal("Secured", Forms.F_files.DataGridView1.Rows(0).Cells(5).Value)
    End Sub

    <Fact>
    Public Sub RestoredFileIsBackWithItsBytesAndLeavesTheVaultOnSave()
        OpenFiles(True)
        Dim path As String = AddFile("a", "plan.txt", "secret plan")
        Raise(Forms.F_files, "P_save_Click")
        Restart()

        Forms.F_files.DataGridView1.CurrentCell = Forms.F_files.DataGridView1.Rows(0).Cells(0)
        Assert.True(Forms.F_files.P_restore.Visible)
        Raise(Forms.F_files, "P_restore_Click_1")
        Assert.Equal("secret plan", IO.File.ReadAllText(path))
        Assert.True(Forms.F_files.P_save.Visible)
        Raise(Forms.F_files, "P_save_Click")

        Assert.Empty(VaultFiles)
        Restart()
        Assert.Equal(0, Forms.F_files.DataGridView1.Rows.Count)
    End Sub

    <Fact>
    Public Sub TwoFilesOfTheSameNameKeepTheirOwnBytes()
        OpenFiles(True)
        ' Two files with one name from different folders must become two separate vault entries.
        Dim first As String = AddFile("a", "same.txt", "first")
        Dim second As String = AddFile("b", "same.txt", "second")
        Raise(Forms.F_files, "P_save_Click")
        Assert.Equal(2, VaultFiles.Length)

        ' Each row restores its own file's bytes, so vault entries are not told apart by name
        ' alone; while licensed, add stays visible.
        Restore(1)
        Assert.True(Forms.F_files.P_add.Visible)
        Restore(0)
        Assert.Equal("first", IO.File.ReadAllText(first))
        Assert.Equal("second", IO.File.ReadAllText(second))
    End Sub

    <Fact>
    Public Sub UnlicensedRestoreAndSaveLeaveAddHidden()
        OpenFiles(True)
        AddFile("a", "plan.txt", "secret plan")
        Raise(Forms.F_files, "P_save_Click")
        Restart()
        ' Without a licence, neither a restore nor a save makes add visible again.
        Assert.False(Forms.F_files.P_add.Visible)

        Restore(0)
        Assert.False(Forms.F_files.P_add.Visible)
        Raise(Forms.F_files, "P_save_Click")
        Assert.False(Forms.F_files.P_add.Visible)
    End Sub

    <Fact>
    Public Sub VaultFileGoneMissingIsReportedAndDroppedBySync()
        OpenFiles(True)
        Dim path As String = AddFile("a", "plan.txt", "secret plan")
        Raise(Forms.F_files, "P_save_Click")
        ' The vault file is removed behind the grid's back.
        IO.File.Delete(VaultFiles(0))

        Restore(0)
        Assert.Equal("plan.txt is missing from the vault", Forms.F_files.L_info_icon.Text)
        Assert.False(IO.File.Exists(path))
        ' The sync routine drops the row whose vault file is gone.
        F_file_sorting_sync()
        Assert.Equal(0, Forms.F_files.DataGridView1.Rows.Count)
    End Sub
End Class
