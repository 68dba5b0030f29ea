''' <summary>
''' The variables and procedures that every form shares: install settings, the account and its
''' notes, the licence and trial, the file vault, the utilities and the hover help.
''' </summary>
Module Module1

    ' dragging and fading of the borderless forms
    Public mouseX As Integer
    Public mouseY As Integer
    Public mouseAct As Boolean
    Public Opacity50 As Boolean
    Public KeyAscii As Integer

    ' which screen opened the licence screen, and the login screen's starting text
    Public last_app As String = ""
    Public last_access_disp As String = ""

    ' install and licence state
    Public new_user As Boolean
    Public val_control As Boolean
    Public val_registry As Boolean
    Public licence_ok As Boolean
    Public enc_date As Integer
    Public wait_count As Integer
    Public serial_key As String = ""
    Public serial_key_dash As String = ""
    Public serial As String = ""
    Public serial_calc As String = ""
    Public prepay As String = ""
    Public activation_key As String = ""
    Public activation_key_dash As String = ""
    Public AgCode As String = ""
    Public version_no As String = ""

    ' files
    Public actv_file As String = ""
    Public file_ctrl As String = ""
    Public file_info As String = ""
    Public file_syc_dir As String = ""

    ' the account
    Public user_pass As String = ""
    Public master_pass As String = ""
    Public web_user_pass As String = ""
    Public passwd As String = ""
    Public InternetOn As Boolean
    Public print_data(266) As String
    Public fav_line As String = ""
    Public fav_ans As String = ""
    Public cgQuestion As String = ""
    Public password_validation_fail As String = ""

    ' options
    Public f_preference_last_prog As String = ""
    Public pref_online As String = ""
    Public pref_pda As String = ""
    Public pref_wap As String = ""
    Public pref_next_day As String = ""
    Public pref_next_date As String = ""
    Public pref_date As String = ""

    ' utilities
    Public action_todo As String = ""
    Public security_id As String = "000000"

    ' hover help: F_msg_in(n) is "form control", F_msg_out(n) its text, msg_ct how many there are
    Public F_msg_in(100) As String
    Public F_msg_out(100) As String
    Public msg_ct As Integer

    Private Const trial_days As Integer = 30
    Private Const pref_key As String = "<ENCRYPTION_KEY>"
    Private Const auth_key As String = "<AUTHORITY_KEY>"
    Private Const pass_key As String = "<PASSWD_KEY>"
    Private Const reg_key As String = "Software\BelraNia"
    ' print_data slots: 1 login, 2 identity code, 3 question, 4 answer, 10-249 vault rows,
    ' 260-265 options, 266 the day lock's date
    Private Const vault_first As Integer = 10
    Private Const vault_last As Integer = 249

    ' loc.inf fields, and the data files they name
    Private loc(14) As String
    Private data_dir As String = ""
    Private web_address As String = ""
    Private file_par As String = ""
    Private file_pc As String = ""
    Private file_web As String = ""
    Private file_wap As String = ""
    Private file_pda As String = ""
    Private file_hist As String = ""
    Private file_vault As String = ""
    Private wrong_tries As Integer

    ''' <summary>
    ''' Reads the install (loc.inf, the control and activation files, the account) and sets up the
    ''' start screen. A lock in force shows on F_start and Timer3 ends the program.
    ''' </summary>
    Public Sub set_variable()
        Dim t As Integer
        data_dir = Application.StartupPath & "\data\"
        file_info = data_dir & "loc.inf"
        FileOpen(5, file_info, OpenMode.Input)
        For t = 0 To 14
            Input(5, loc(t))
        Next
        FileClose(5)
        version_no = loc(0)
        AgCode = loc(1)
        web_address = loc(2)
        file_par = data_dir & loc(3)
        file_ctrl = data_dir & loc(4)
        actv_file = data_dir & loc(5)
        file_pc = data_dir & loc(6)
        file_web = data_dir & loc(7)
        file_wap = data_dir & loc(8)
        file_pda = data_dir & loc(9)
        file_hist = data_dir & loc(10)
        file_vault = data_dir & loc(11)
        file_syc_dir = loc(13)
        passwd = pass_key

        new_user = Not My.Computer.FileSystem.FileExists(file_par)
        read_ctrl()
        serial = serial_key
        serial_key_dash = dash(serial_key)
        activation_key = ""
        If My.Computer.FileSystem.FileExists(actv_file) Then
            Dim code As String = ""
            FileOpen(5, actv_file, OpenMode.Input)
            Input(5, code)
            Input(5, activation_key)
            FileClose(5)
            activation_key = Mid(activation_key, InStr(activation_key, "=") + 1)
        End If
        activation_key_dash = dash(activation_key)

        F_start.L_ver.Text = "Version " & version_no
        If Not new_user Then F_start.L_activation.Text = vbCrLf & serial_key_dash & vbCrLf & vbCrLf & vbCrLf & vbCrLf & activation_key_dash
        F_access.T_npass.Visible = new_user
        F_access.P_npassw.Visible = new_user
        F_licence.L_serial.Text = " Serial Code" & Environment.NewLine & serial_key_dash
        msg_table()

        If new_user Then Exit Sub
        read_par_file()
        If locked(dec(pref_key, print_data(266))) Then
            show_lock(dec(pref_key, print_data(266)))
        ElseIf dec(pref_key, print_data(264)) = "True" And locked(dec(pref_key, print_data(265))) Then
            show_lock(dec(pref_key, print_data(265)))
        End If
    End Sub

    Private Function locked(ByVal until As String) As Boolean
        Return IsDate(until) AndAlso CDate(until) > Today
    End Function

    ''' <summary>The lock message on the start screen; Timer3 then ends the program.</summary>
    Private Sub show_lock(ByVal until As String)
        F_start.L_date_usage.Text = F_start.L_date_usage.Text & " " & until
        F_start.L_date_usage.Visible = True
        F_start.Timer1.Enabled = False
        F_start.Timer3.Interval = 5000
        F_start.Timer3.Enabled = True
    End Sub

    ''' <summary>"ABCDEFGH" gives "ABCD-EFGH".</summary>
    Private Function dash(ByVal key As String) As String
        Dim t As Integer
        dash = ""
        For t = 1 To Len(key) Step 4
            If t > 1 Then dash = dash & "-"
            dash = dash & Mid(key, t, 4)
        Next
    End Function

    ''' <summary>
    ''' The serial from the control file: its length as four digits at byte 2000 and the serial at
    ''' byte 2020. False when the file is missing or cut short.
    ''' </summary>
    Private Function read_ctrl() As Boolean
        Dim y As String = Space(4)
        serial_key = ""
        If Not My.Computer.FileSystem.FileExists(file_ctrl) Then Return False
        If FileLen(file_ctrl) < 2003 Then Return False
        FileOpen(2, file_ctrl, OpenMode.Binary)
        FileGet(2, y, 2000)
        If IsNumeric(y) AndAlso FileLen(file_ctrl) >= 2019 + Val(y) Then
            serial_key = Space(Val(y))
            FileGet(2, serial_key, 2020)
        End If
        FileClose(2)
        Return Len(serial_key) = 16
    End Function

    Public Function F_msg(ByVal key As String) As String
        Dim t As Integer
        For t = 0 To msg_ct - 1
            If F_msg_in(t) = key Then Return F_msg_out(t)
        Next
        Return ""
    End Function

    ''' <summary>
    ''' A network is there when a network card other than the loopback is up. Mono's
    ''' Network.IsAvailable counts the loopback too, so it is true even with no network.
    ''' </summary>
    Public Sub checkInternet()
        Dim card As System.Net.NetworkInformation.NetworkInterface
        InternetOn = False
        For Each card In System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            If card.OperationalStatus = System.Net.NetworkInformation.OperationalStatus.Up And card.NetworkInterfaceType <> System.Net.NetworkInformation.NetworkInterfaceType.Loopback Then InternetOn = True
        Next
    End Sub

    ''' <summary>
    ''' The data's encryption: AES with a key made from the given key, written as one line of
    ''' Base64 so that it fits the comma files. dec reads it back.
    ''' </summary>
    Public Function enc(ByVal key As String, ByVal text As String) As String
        Return Convert.ToBase64String(crypt(key, System.Text.Encoding.UTF8.GetBytes(text), True))
    End Function

    Public Function dec(ByVal key As String, ByVal text As String) As String
        If text = "" Then Return ""
        Return System.Text.Encoding.UTF8.GetString(crypt(key, Convert.FromBase64String(text), False))
    End Function

    Private Function crypt(ByVal key As String, ByVal data() As Byte, ByVal forward As Boolean) As Byte()
        Dim hash() As Byte = System.Security.Cryptography.SHA256.Create().ComputeHash(System.Text.Encoding.UTF8.GetBytes(key))
        Dim iv(15) As Byte
        Array.Copy(hash, iv, 16)
        Using aes As System.Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create()
            Dim job As System.Security.Cryptography.ICryptoTransform = If(forward, aes.CreateEncryptor(hash, iv), aes.CreateDecryptor(hash, iv))
            Return job.TransformFinalBlock(data, 0, data.Length)
        End Using
    End Function

    ' ---------------- the account and its notes ----------------

    Private Sub read_par_file()
        Dim t As Integer
        For t = 0 To UBound(print_data)
            print_data(t) = ""
        Next
        FileOpen(6, file_par, OpenMode.Input)
        t = 0
        Do While Not EOF(6) And t <= UBound(print_data)
            Input(6, print_data(t))
            t = t + 1
        Loop
        FileClose(6)
    End Sub

    Public Sub save_par_file()
        Dim t As Integer
        If new_user Then Exit Sub
        FileOpen(6, file_par, OpenMode.Output)
        For t = 0 To UBound(print_data)
            WriteLine(6, print_data(t) & "")
        Next
        FileClose(6)
    End Sub

    ''' <summary>
    ''' A new account: the login as F_access makes it (Enter in the retyped password does not make
    ''' it), the memorable question and answer, no options.
    ''' </summary>
    Public Sub write_new_par_file()
        Dim t As Integer
        For t = 0 To UBound(print_data)
            print_data(t) = ""
        Next
        user_pass = F_access.T_user.Text & F_access.T_pass.Text
        master_pass = F_access.T_pass.Text
        web_user_pass = enc("ENCRYPTION_KEY", user_pass)
        print_data(1) = web_user_pass
        print_data(2) = enc(passwd, "000000")
        print_data(3) = enc(passwd, fav_line)
        print_data(4) = enc(passwd, fav_ans)
        new_user = False
        wrong_tries = 0
        save_par_file()
    End Sub

    ''' <summary>
    ''' The login: web_user_pass against the account's; the notes stay closed once the trial is over
    ''' without a licence. The third wrong try in a row locks the program for a day when that option
    ''' is on, else asks the memorable question.
    ''' </summary>
    Public Sub validation()
        If new_user Then
            F_access.L_INFO_ICON.Text = "Please type the same password" & vbCrLf & "in both boxes"
            Exit Sub
        End If
        If web_user_pass = print_data(1) Then
            If enc_date < 1 And Not licence_ok Then
                F_access.L_INFO_ICON.Text = "Licence expired"
                Exit Sub
            End If
            wrong_tries = 0
            log_login("OK")
            load_data()
            BACK_TRASP()
            pc_show()
            F_access.Hide()
            Exit Sub
        End If
        wrong_tries = wrong_tries + 1
        log_login("Failed")
        F_access.L_INFO_ICON.Text = "Wrong username or password." & vbCrLf & "Please try again"
        If wrong_tries < 3 Then Exit Sub
        wrong_tries = 0
        If dec(pref_key, print_data(263)) = "True" Then
            print_data(266) = enc(pref_key, Format(Today.AddDays(1), "dd MMM yyyy"))
            save_par_file()
            F_access.Hide()
            show_lock(Format(Today.AddDays(1), "dd MMM yyyy"))
            F_start.Opacity = 1
            F_start.Show()
        Else
            password_validation_fail = "YES"
            F_access.Hide()
            F_question.Show()
        End If
    End Sub

    Private Sub log_login(ByVal result As String)
        FileOpen(9, file_hist, OpenMode.Append)
        WriteLine(9, Format(Now, "dd MMM yyyy"), Format(Now, "HH:mm:ss"), result)
        FileClose(9)
    End Sub

    ''' <summary>
    ''' The memorable question and answer against the account's; a match opens the notes, as the
    ''' login does.
    ''' </summary>
    Public Sub validate_question()
        If enc_date < 1 And Not licence_ok Then
            F_question.L_INFO_ICON.Text = "Licence expired"
            Exit Sub
        End If
        If fav_line = dec(passwd, print_data(3)) And fav_ans = dec(passwd, print_data(4)) Then
            password_validation_fail = ""
            load_data()
            BACK_TRASP()
            pc_show()
            F_question.Hide()
        Else
            F_question.L_INFO_ICON.Text = "That is not the answer to your memorable question"
        End If
    End Sub

    Private Function read_note(ByVal file As String) As String
        Dim text As String = ""
        If Not My.Computer.FileSystem.FileExists(file) Then Return ""
        FileOpen(8, file, OpenMode.Input)
        If Not EOF(8) Then Input(8, text)
        FileClose(8)
        Return dec(passwd, text)
    End Function

    Private Sub write_note(ByVal file As String, ByVal text As String)
        FileOpen(8, file, OpenMode.Output)
        WriteLine(8, enc(passwd, text))
        FileClose(8)
    End Sub

    ''' <summary>The four editors from their files, and the options as P_enter_Click applies them.</summary>
    Public Sub load_data()
        Dim text As String
        ' Mono keeps an RTF's formatting only in a rich text box whose window is made.
        F_data.T_data.Handle.ToString()
        F_data.T_data_web.Handle.ToString()
        text = read_note(file_pc)
        If text = "" Then F_data.T_data.Clear() Else F_data.T_data.Rtf = text
        text = read_note(file_web)
        If text = "" Then F_data.T_data_web.Clear() Else F_data.T_data_web.Rtf = text
        F_data.T_wap.Text = read_note(file_wap)
        F_data.T_pda.Text = read_note(file_pda)

        pref_online = dec(pref_key, print_data(260))
        pref_pda = dec(pref_key, print_data(261))
        pref_wap = dec(pref_key, print_data(262))
        pref_next_day = dec(pref_key, print_data(263))
        pref_next_date = dec(pref_key, print_data(264))
        pref_date = dec(pref_key, print_data(265))
        F_data.Pi_web.Visible = (pref_online = "True")
        F_data.Pi_WAP.Visible = (pref_wap = "True")
        F_data.Pi_PDA.Visible = (pref_pda = "True")
        F_Action.L_uplink.Visible = (pref_online = "True") Or (pref_wap = "True")
        F_Action.L_pda_move.Visible = (pref_pda = "True")

        security_id = dec(passwd, print_data(2))
        If security_id = "" Then security_id = "000000"
    End Sub

    Public Sub save_data()
        If new_user Then Exit Sub
        write_note(file_pc, rich_text(F_data.T_data))
        write_note(file_web, rich_text(F_data.T_data_web))
        write_note(file_wap, F_data.T_wap.Text)
        write_note(file_pda, F_data.T_pda.Text)
        print_data(2) = enc(passwd, security_id)
        save_par_file()
    End Sub

    ''' <summary>
    ''' A rich text box's text with its formatting. Mono's RTF ends the last paragraph with \par,
    ''' which reads back as one more line each time, so that one is dropped.
    ''' </summary>
    Private Function rich_text(ByVal box As RichTextBox) As String
        Dim rtf As String = box.Rtf
        If InStrRev(rtf, "\par") = 0 Then Return rtf
        Return rtf.Remove(InStrRev(rtf, "\par") - 1, 4)
    End Function

    ''' <summary>Every editor disabled and sent back, so that the next view raises only its own.</summary>
    Public Sub BACK_TRASP()
        F_data.T_data.Enabled = False
        F_data.T_data.SendToBack()
        F_data.T_data_web.Enabled = False
        F_data.T_data_web.SendToBack()
        F_data.T_wap.Enabled = False
        F_data.T_wap.SendToBack()
        F_data.T_pda.Enabled = False
        F_data.T_pda.SendToBack()
    End Sub

    ''' <summary>The notes in the computer view: no tab, T_data in front and focused.</summary>
    Public Sub pc_show()
        F_data.P_TAB.Visible = False
        F_data.T_data.Enabled = True
        F_data.T_data.BringToFront()
        F_data.Show()
        F_data.T_data.Focus()
    End Sub

    ' ---------------- licence and trial ----------------

    ''' <summary>
    ''' The install's state: control files present and whole, the registry's entries for this
    ''' install, the days of the trial left and a stored authority code. Only a valid install may
    ''' enter a code.
    ''' </summary>
    Public Sub validate_control()
        Dim code As String = ""
        Dim key As Microsoft.Win32.RegistryKey
        val_control = read_ctrl() And My.Computer.FileSystem.FileExists(actv_file)
        val_registry = False
        key = My.Computer.Registry.CurrentUser.OpenSubKey(reg_key)
        If key IsNot Nothing Then
            val_registry = val_control And key.GetValue("Serial", "") = serial_key And IsDate(dec(passwd, key.GetValue("Start", "")))
            If val_registry Then enc_date = trial_days - DateDiff(DateInterval.Day, CDate(dec(passwd, key.GetValue("Start"))), Today)
            key.Close()
        End If
        If val_control Then
            FileOpen(5, actv_file, OpenMode.Input)
            Input(5, code)
            FileClose(5)
        End If
        prepay = StrReverse(serial_key)
        serial_calc = code_serial(code)
        licence_ok = val_registry And (serial_calc = serial_key Or serial_calc = prepay)
        F_licence.T_auth.Visible = val_control And val_registry
    End Sub

    ''' <summary>The serial that an authority code was issued for, or "invalid".</summary>
    Private Function code_serial(ByVal code As String) As String
        Try
            Return dec(auth_key, Trim(code))
        Catch ex As Exception
            Return "invalid"
        End Try
    End Function

    ''' <summary>
    ''' The control file of a new account: a new 16 character serial at byte 2020, its length at
    ''' byte 2000, an activation file with no code yet, and the registry entries.
    ''' </summary>
    Public Sub write_TO_new_CONTROL()
        serial_key = Left(Replace(Guid.NewGuid.ToString.ToUpper, "-", ""), 16)
        serial_key_dash = dash(serial_key)
        serial = serial_key
        FileOpen(2, file_ctrl, OpenMode.Binary)
        FilePut(2, Format(Len(serial_key), "0000"), 2000)
        FilePut(2, serial_key, 2020)
        FileClose(2)
        activation_key = ""
        activation_key_dash = ""
        FileOpen(5, actv_file, OpenMode.Output)
        WriteLine(5, "None", "key=")
        FileClose(5)
        F_licence.L_serial.Text = " Serial Code" & Environment.NewLine & serial_key_dash
        write_TO_registry()
    End Sub

    ''' <summary>The install's serial; the trial's start is written once and never again.</summary>
    Public Sub write_TO_registry()
        Dim key As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(reg_key)
        key.SetValue("Serial", serial)
        If key.GetValue("Start") Is Nothing Then key.SetValue("Start", enc(passwd, Format(Today, "dd MMM yyyy")))
        key.Close()
    End Sub

    ''' <summary>
    ''' The code typed in T_auth into serial_calc: a code issued for this serial gives serial_key,
    ''' a prepaid one gives prepay.
    ''' </summary>
    Public Sub validate_authority_code()
        prepay = StrReverse(serial_key)
        serial_calc = code_serial(F_licence.T_auth.Text)
    End Sub

    ''' <summary>An accepted code into the activation file; the licence holds from now on.</summary>
    Public Sub update_authority_code()
        FileOpen(5, actv_file, OpenMode.Output)
        WriteLine(5, Trim(F_licence.T_auth.Text), "key=" & activation_key)
        FileClose(5)
        licence_ok = True
    End Sub

    ''' <summary>The activation key of a prepaid code, made from the serial.</summary>
    Public Sub Get_activation()
        Dim hash() As Byte = System.Security.Cryptography.SHA256.Create().ComputeHash(System.Text.Encoding.UTF8.GetBytes(prepay & serial_key))
        activation_key = Left(Replace(BitConverter.ToString(hash), "-", ""), 16)
        activation_key_dash = dash(activation_key)
    End Sub

    ' ---------------- options and history ----------------

    ''' <summary>F_preference's boxes from the saved options, and the login history.</summary>
    Public Sub last_preference()
        Dim d As String = ""
        Dim t As String = ""
        Dim r As String = ""
        F_preference.CB_online.Checked = (pref_online = "True")
        F_preference.CB_PDa.Checked = (pref_pda = "True")
        F_preference.CB_WAP.Checked = (pref_wap = "True")
        F_preference.CB_Day.Checked = (pref_next_day = "True")
        F_preference.CB_date.Checked = (pref_next_date = "True")
        If pref_next_date = "True" Then F_preference.CB_date.Text = "Lock program until " & pref_date
        F_log_hist.DG_audit.ColumnCount = 3
        F_log_hist.DG_audit.Rows.Clear()
        If Not My.Computer.FileSystem.FileExists(file_hist) Then Exit Sub
        FileOpen(9, file_hist, OpenMode.Input)
        Do While Not EOF(9)
            Input(9, d)
            Input(9, t)
            Input(9, r)
            F_log_hist.DG_audit.Rows.Insert(0, d, t, r)
        Loop
        FileClose(9)
    End Sub

    ' ---------------- file vault ----------------

    ''' <summary>The vault's records (name, folder, date, size, vault name, status) into the grid.</summary>
    Public Sub load_file_data()
        Dim t As Integer
        With F_files.DataGridView1
            If .ColumnCount = 0 Then
                .ColumnCount = 6
                .Columns(0).HeaderText = "File"
                .Columns(1).HeaderText = "From"
                .Columns(2).HeaderText = "Date"
                .Columns(3).HeaderText = "Size"
                .Columns(4).HeaderText = "Vault"
                .Columns(5).HeaderText = "Status"
            End If
            .Rows.Clear()
            For t = vault_first To vault_last
                If print_data(t) <> "" Then .Rows.Add(Split(dec(passwd, print_data(t)), vbTab))
            Next
        End With
    End Sub

    ''' <summary>The file chosen in the dialog as a row to be secured.</summary>
    Public Sub F_file_sorting_add()
        Dim info As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(F_files.OpenFileDialog1.FileName)
        F_files.DataGridView1.Rows.Add(info.Name, info.DirectoryName, Format(Now, "dd MMM yyyy"), info.Length, "", "A - to secure")
        F_files.P_save.Visible = True
    End Sub

    ''' <summary>
    ''' Each added file moves into the vault, encrypted; each restored one leaves it. The rows then
    ''' go to print_data for save_par_file.
    ''' </summary>
    Public Sub process_grid()
        Dim t As Integer
        Dim cells(5) As String
        Dim row As DataGridViewRow
        My.Computer.FileSystem.CreateDirectory(file_vault)
        For t = F_files.DataGridView1.Rows.Count - 1 To 0 Step -1
            row = F_files.DataGridView1.Rows(t)
            If Left(row.Cells(5).Value, 1) = "A" Then
                row.Cells(4).Value = Guid.NewGuid.ToString("N")
                My.Computer.FileSystem.WriteAllBytes(file_vault & "\" & row.Cells(4).Value, crypt(passwd, My.Computer.FileSystem.ReadAllBytes(row.Cells(1).Value & "\" & row.Cells(0).Value), True), False)
                Kill(row.Cells(1).Value & "\" & row.Cells(0).Value)
                row.Cells(5).Value = "Secured"
            ElseIf Left(row.Cells(5).Value, 1) = "R" Then
                If My.Computer.FileSystem.FileExists(file_vault & "\" & row.Cells(4).Value) Then Kill(file_vault & "\" & row.Cells(4).Value)
                F_files.DataGridView1.Rows.RemoveAt(t)
            End If
        Next
        For t = vault_first To vault_last
            print_data(t) = ""
        Next
        For Each row In F_files.DataGridView1.Rows
            For t = 0 To 5
                cells(t) = row.Cells(t).Value & ""
            Next
            print_data(vault_first + row.Index) = enc(passwd, Join(cells, vbTab))
        Next
    End Sub

    ''' <summary>The selected secured file back where it came from.</summary>
    Public Sub f_file_sorting_restore()
        Dim row As DataGridViewRow = F_files.DataGridView1.CurrentRow
        If row Is Nothing OrElse row.Cells(5).Value <> "Secured" Then Exit Sub
        If Not My.Computer.FileSystem.FileExists(file_vault & "\" & row.Cells(4).Value) Then
            F_files.L_info_icon.Text = row.Cells(0).Value & " is missing from the vault"
            Exit Sub
        End If
        My.Computer.FileSystem.WriteAllBytes(row.Cells(1).Value & "\" & row.Cells(0).Value, crypt(passwd, My.Computer.FileSystem.ReadAllBytes(file_vault & "\" & row.Cells(4).Value), False), False)
        row.Cells(5).Value = "R - restored"
    End Sub

    ''' <summary>Drops the records of secured files that are no longer in the vault folder.</summary>
    Public Sub F_file_sorting_sync()
        Dim t As Integer
        For t = F_files.DataGridView1.Rows.Count - 1 To 0 Step -1
            If F_files.DataGridView1.Rows(t).Cells(5).Value = "Secured" AndAlso Not My.Computer.FileSystem.FileExists(file_vault & "\" & F_files.DataGridView1.Rows(t).Cells(4).Value) Then F_files.DataGridView1.Rows.RemoveAt(t)
        Next
    End Sub

    ' ---------------- utilities ----------------

    ''' <summary>What was done, on F_action_c, which then goes back to F_Action.</summary>
    Private Sub report(ByVal text As String)
        F_action_c.L_go.Text = text
        F_action_c.L_go.Visible = True
        F_action_c.Timer1.Interval = 3000
        F_action_c.Timer1.Enabled = True
    End Sub

    ''' <summary>A copy of the whole data folder into the folder chosen.</summary>
    Public Sub move_folder()
        If F_action_c.FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            My.Computer.FileSystem.CopyDirectory(data_dir, F_action_c.FolderBrowserDialog1.SelectedPath & "\data", True)
        Catch ex As Exception
            F_action_c.L_go.Text = " folder creation error"
            Exit Sub
        End Try
        report("Your data is copied to" & vbCrLf & F_action_c.FolderBrowserDialog1.SelectedPath & "\data")
    End Sub

    ''' <summary>All the person's data goes; the install and the trial's start stay.</summary>
    Public Sub delete_prog()
        Dim file As String
        Dim t As Integer
        For Each file In New String() {file_par, file_pc, file_web, file_wap, file_pda, file_hist}
            If My.Computer.FileSystem.FileExists(file) Then Kill(file)
        Next
        If My.Computer.FileSystem.DirectoryExists(file_vault) Then My.Computer.FileSystem.DeleteDirectory(file_vault, FileIO.DeleteDirectoryOption.DeleteAllContents)
        For t = 0 To UBound(print_data)
            print_data(t) = ""
        Next
        F_data.T_data.Clear()
        F_data.T_data_web.Clear()
        F_data.T_wap.Clear()
        F_data.T_pda.Clear()
        new_user = True
        report("All your data is removed")
    End Sub

    ''' <summary>
    ''' The PDA notes, encrypted with the code typed, into the PDA's folder; the code is kept in
    ''' loc.inf's 15th field.
    ''' </summary>
    Public Sub pda_file()
        Dim t As Integer
        If F_action_c.T_pda_sec.Text = "" Then
            report("No PDA access code: nothing is written")
            Exit Sub
        End If
        If Not My.Computer.FileSystem.DirectoryExists(file_syc_dir) Then
            report("The PDA folder " & file_syc_dir & " is not there")
            Exit Sub
        End If
        FileOpen(8, file_syc_dir & "\" & loc(12), OpenMode.Output)
        WriteLine(8, enc(F_action_c.T_pda_sec.Text, F_data.T_pda.Text))
        FileClose(8)
        loc(14) = F_action_c.T_pda_sec.Text
        FileOpen(5, file_info, OpenMode.Output)
        For t = 0 To 14
            WriteLine(5, loc(t))
        Next
        FileClose(5)
        report("Your PDA notes are in " & file_syc_dir)
    End Sub

    ''' <summary>
    ''' The web and phone notes, with the login, to the online service, in a file named by the
    ''' identity code.
    ''' </summary>
    Public Sub upload_web_data()
        Dim file As String = data_dir & security_id & ".txt"
        checkInternet()
        If InternetOn = False Then
            report("No Internet Connection available")
            Exit Sub
        End If
        FileOpen(8, file, OpenMode.Output)
        WriteLine(8, web_user_pass, enc(passwd, F_data.T_data_web.Text), enc(passwd, F_data.T_wap.Text))
        FileClose(8)
        Try
            My.Computer.Network.UploadFile(file, web_address & security_id & ".txt")
            report("Your notes are sent")
        Catch ex As Exception
            report("The online service did not take the notes")
        End Try
        Kill(file)
    End Sub

    ' ---------------- hover help ----------------

    Private Sub msg_table()
        F_msg_in(0) = "F_Action L_move"
        F_msg_out(0) = "Copy all your data to a USB pen or memory card"
        F_msg_in(1) = "F_Action L_uplink"
        F_msg_out(1) = "Send your web and phone notes to the online service"
        F_msg_in(2) = "F_Action L_pda_move"
        F_msg_out(2) = "Copy your PDA notes to the PDA's folder"
        F_msg_in(3) = "F_Action L_delete"
        F_msg_out(3) = "Remove all your notes, account and files"
        F_msg_in(4) = "F_Action P_next"
        F_msg_out(4) = "Back to Options"
        F_msg_in(5) = "F_Action P_help"
        F_msg_out(5) = "Help on the utilities"
        F_msg_in(6) = "F_access P_reg"
        F_msg_out(6) = "Register your licence"
        F_msg_in(7) = "F_access P_exit"
        F_msg_out(7) = "Close the program"
        F_msg_in(8) = "F_access P_next"
        F_msg_out(8) = "Open your notes"
        F_msg_in(9) = "F_access T_pass"
        F_msg_out(9) = "Type your password"
        F_msg_in(10) = "F_access T_npass"
        F_msg_out(10) = "Type the same password again"
        F_msg_in(11) = "F_access T_user"
        F_msg_out(11) = "Type your username"
        F_msg_in(12) = "F_access P_npassw"
        F_msg_out(12) = "New user: type your password twice"
        F_msg_in(13) = "F_access P_web"
        F_msg_out(13) = "Help on the login"
        F_msg_in(14) = "F_data P_exit"
        F_msg_out(14) = "Close the program (click SAVE first)"
        F_msg_in(15) = "F_data P_enter"
        F_msg_out(15) = "Save your notes"
        F_msg_in(16) = "F_data P_format"
        F_msg_out(16) = "Font and colour of the selected text"
        F_msg_in(17) = "F_data P_preference"
        F_msg_out(17) = "Options, history and utilities"
        F_msg_in(18) = "F_data PictureBox2"
        F_msg_out(18) = "The file vault"
        F_msg_in(19) = "F_data Pi_web"
        F_msg_out(19) = "Notes for the web"
        F_msg_in(20) = "F_data Pi_WAP"
        F_msg_out(20) = "Notes for your phone"
        F_msg_in(21) = "F_data Pi_PDA"
        F_msg_out(21) = "Notes for your PDA"
        F_msg_in(22) = "F_data Pi_PC"
        F_msg_out(22) = "Notes on this computer"
        F_msg_in(23) = "F_data L_work"
        F_msg_out(23) = "Working, please wait"
        F_msg_in(24) = "F_email T_comments"
        F_msg_out(24) = "Your message"
        F_msg_in(25) = "F_email L_serial"
        F_msg_out(25) = "Your serial code, sent with the message"
        F_msg_in(26) = "F_email P_exit"
        F_msg_out(26) = "Back without sending"
        F_msg_in(27) = "F_email P_send"
        F_msg_out(27) = "Send the message"
        F_msg_in(28) = "F_email T_from"
        F_msg_out(28) = "Your email address"
        F_msg_in(29) = "F_files DataGridView1"
        F_msg_out(29) = "The files kept in the vault"
        F_msg_in(30) = "F_files P_web"
        F_msg_out(30) = "Help on the file vault"
        F_msg_in(31) = "F_files P_add"
        F_msg_out(31) = "Add a file to the vault"
        F_msg_in(32) = "F_files P_save"
        F_msg_out(32) = "Secure the added files"
        F_msg_in(33) = "F_files P_exit"
        F_msg_out(33) = "Back to your notes"
        F_msg_in(34) = "F_log_hist P_enter"
        F_msg_out(34) = "Back to Options"
        F_msg_in(35) = "F_preference P_history"
        F_msg_out(35) = "Your login history"
        F_msg_in(36) = "F_preference P_enter"
        F_msg_out(36) = "Save the options and go back to your notes"
        F_msg_in(37) = "F_preference P_util"
        F_msg_out(37) = "Utilities"
        F_msg_in(38) = "F_preference CB_date"
        F_msg_out(38) = "Lock the program until the date you pick"
        F_msg_in(39) = "F_preference CB_Day"
        F_msg_out(39) = "Lock the program for a day after 3 wrong logins"
        F_msg_in(40) = "F_preference CB_online"
        F_msg_out(40) = "Keep notes for the web"
        F_msg_in(41) = "F_preference CB_PDa"
        F_msg_out(41) = "Keep notes for a PDA"
        F_msg_in(42) = "F_preference CB_WAP"
        F_msg_out(42) = "Keep notes for your phone"
        F_msg_in(43) = "F_preference MonthCalendar1"
        F_msg_out(43) = "Pick the date"
        F_msg_in(44) = "F_qanswer P_enter"
        F_msg_out(44) = "Continue to your notes"
        F_msg_in(45) = "F_qanswer L_1"
        F_msg_out(45) = "Your memorable question"
        F_msg_in(46) = "F_qanswer L_2"
        F_msg_out(46) = "Your answer"
        F_msg_in(47) = "F_qanswer L_password"
        F_msg_out(47) = "Your password (hidden)"
        F_msg_in(48) = "F_qanswer L_user"
        F_msg_out(48) = "Your username"
        F_msg_in(49) = "F_qanswer P_exit"
        F_msg_out(49) = "Change the question or answer"
        F_msg_in(50) = "F_question ListBox1"
        F_msg_out(50) = "Pick a memorable question"
        F_msg_in(51) = "F_question P_exit"
        F_msg_out(51) = "Close the program"
        F_msg_in(52) = "F_question P_enter"
        F_msg_out(52) = "Save the answer"
        F_msg_in(53) = "F_question T_sec_ans"
        F_msg_out(53) = "Type the answer"
        msg_ct = 54
    End Sub

End Module
