Imports PKL_Standar

Public Class BackupTests

    ''' <summary>
    ''' The path goes five levels up from the test binaries' folder and then into stubs. Every path
    ''' this class builds for the XAMPP and Windows programs depends on that depth.
    ''' </summary>
    Private Shared ReadOnly Stubs As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs"))

    Public Sub New()
        ' As start.sh does: the Windows programs the Backup screen starts are found on the PATH.
        Dim Path As String = Environment.GetEnvironmentVariable("PATH")
        ' The StartsWith check stops PATH from growing by two entries each time a test's
        ' constructor runs. The ':' separator and '/' are the Unix forms.
        If Not Path.StartsWith(Stubs) Then Environment.SetEnvironmentVariable("PATH", Stubs & "/windows:" & Stubs & "/xampp:" & Path)
        Db.Reset()
        Db.Execute("INSERT INTO jurusan VALUES ('JRS-0001', 'IPA')")
        LoginTests.Login("ADMIN", "ADMIN")
        PendaftaranTests.Register("1001", "Ani")
        PendaftaranTests.Register("1002", "Budi")
        ' Cleared after setup, so the counts asserted in each test cover only what the test body
        ' produced.
        Ui.Shown.Clear()
    End Sub

    <Fact>
    Public Sub BackupThenRestoreBringsADeletedStudentBack()
        ' A Guid in "N" format (32 hex digits, no hyphens) gives each run its own empty folder.
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "backup-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Folder)
        Dim b = Ui.Run(Function()
                           Ui.Forms.Menu_Utama.CmdBackup.Activate()
                           Return Ui.Forms.Backup
                       End Function)
        Ui.Run(Sub()
                   ' Paths are written with backslashes, the form a user would enter on Windows.
                   b.TxtFolderDatabase.Text = Stubs & "\xampp\mysql"
                   b.TxtFolderBackup.Text = Folder
                   ' PerformClick does nothing on a disabled button, so the button is enabled
                   ' first.
                   b.CmdBackup.Enabled = True
                   b.CmdBackup.PerformClick()
               End Sub)
        ' The dump file can exist before it is complete. The loop therefore checks every 200 ms,
        ' for up to 30 seconds, until the file ends with the "-- Dump completed" trailer that
        ' mysqldump writes last.
        Dim Deadline = Now.AddSeconds(30)
        Dim Dump As String = Nothing
        Do While Now < Deadline
            ' The name pattern is pendaftaran_, then today's day, month and four-digit year, then
            ' any suffix ending in .sql.
            Dump = IO.Directory.GetFiles(Folder, "pendaftaran_" & Format(Now, "ddMMyyyy") & "_*.sql").FirstOrDefault()
            If Dump IsNot Nothing AndAlso IO.File.ReadAllText(Dump).Contains("-- Dump completed") Then Exit Do
            Threading.Thread.Sleep(200)
        Loop
        ' If no finished file appeared in time, Dump is Nothing and ReadAllText throws, which
        ' fails the test.
        Assert.Contains("'Budi'", IO.File.ReadAllText(Dump))
        Db.Execute("DELETE FROM siswa WHERE nis = '1002'")
        ' Budi is deleted after the dump was taken, so only the restore can bring him back.
        Restore(b, Dump)
        Assert.Equal("Ani,Budi", Db.Scalar("SELECT GROUP_CONCAT(nama ORDER BY nis) FROM siswa"))
        Assert.Equal(1, Ui.Shown.Count)
    End Sub

    <Fact>
    Public Sub RestoreWithoutAFileDropsNothingAndAFailedImportIsReported()
        ' The file has a fixed name in the temp folder; WriteAllText overwrites it on each run.
        Dim Bad As String = IO.Path.Combine(IO.Path.GetTempPath(), "bukan-dump.sql")
        IO.File.WriteAllText(Bad, "ini bukan perintah SQL")
        Dim b = Ui.Run(Function()
                           Ui.Forms.Menu_Utama.CmdBackup.Activate()
                           Return Ui.Forms.Backup
                       End Function)
        ' A restore with an empty file name must leave both students in place.
        Restore(b, "")
        Assert.Equal(2L, Db.Scalar("SELECT COUNT(*) FROM siswa"))
        Restore(b, Bad)
        ' After entries containing "Restore sekarang" are removed, exactly two must remain, in
        ' this order: the missing-file warning, then the failed-import warning that names the bad
        ' file.
        Assert.Equal({"Peringatan !: File restore atau mysql.exe di folder bin tidak ditemukan ! Database tidak diubah.",
                      "Peringatan !: Restore database gagal ! Periksa file restore : " & Bad}, Ui.Shown.Where(Function(m) Not m.Contains("Restore sekarang")))
    End Sub

    ''' <summary>Restore from a file with the stand-in XAMPP folder, answered Yes.</summary>
    Private Shared Sub Restore(ByVal b As Backup, ByVal file As String)
        Ui.Answers.Enqueue(DialogResult.Yes)
        Ui.Run(Sub()
                   ' The database folder is set on every call, so Restore works whether or not a
                   ' backup ran earlier in the test.
                   b.TxtFolderDatabase.Text = Stubs & "\xampp\mysql"
                   b.txtRestore.Text = file
                   b.CmdRestore.Enabled = True
                   b.CmdRestore.PerformClick()
               End Sub)
    End Sub

    Private Shared Sub Run(ByVal program As String, ByVal arguments As String)
        ' Without the shell, the program is looked up on the PATH set in the constructor. The exit
        ' code is never checked.
        Using Started = Process.Start(New ProcessStartInfo(program, arguments) With {.UseShellExecute = False})
            Started.WaitForExit()
        End Using
    End Sub

    <Fact>
    Public Sub XamppAnswerStartsTheDatabaseAndARetryLogsIn()
        Dim b = Ui.Run(Function()
                           Ui.Forms.Menu_Utama.CmdBackup.Activate()
                           Return Ui.Forms.Backup
                       End Function)
        ' Five answers are queued, in the order in which the dialogs raised by the steps below are
        ' to take them.
        For Each Answer In {DialogResult.OK, DialogResult.Yes, DialogResult.OK, DialogResult.Yes, DialogResult.OK}
            Ui.Answers.Enqueue(Answer)
        Next
        Ui.Run(Sub()
                   b.TabBackup.ActiveTabPage = b.TabRestoreDatabase
                   b.txtSetingFolderXampp.Text = Stubs & "\xampp"
                   b.CmdSimpanSeting.PerformClick()
                   Ui.Forms.Menu_Utama.CmdLogOut.Activate()
               End Sub)
        Try
            ' With the MariaDB service stopped, the first login hits a database error, which leads
            ' to the question asserted at the end.
            Run("service", "mariadb stop")
            LoginTests.Login("ADMIN", "ADMIN")
            Dim Deadline = Now.AddSeconds(60)
            ' Runs mysqladmin ping every 500 ms, for up to 60 seconds, until its output contains
            ' "alive", meaning the server answers again.
            Do Until Now > Deadline OrElse Process.Start(New ProcessStartInfo("mysqladmin", "ping") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}).StandardOutput.ReadToEnd().Contains("alive")
                Threading.Thread.Sleep(500)
            Loop
            ' The first login failed, so the login panel is still visible. The second login, made
            ' after the server answered, must hide it.
            Assert.True(Ui.Run(Function() Ui.Forms.Menu_Utama.PanelLogin.Visible))
            LoginTests.Login("ADMIN", "ADMIN")
            Assert.False(Ui.Run(Function() Ui.Forms.Menu_Utama.PanelLogin.Visible))
        Finally
            ' Inside Finally, the database setup script runs even when an assertion above fails.
            ' The script sits in the database folder next to stubs.
            Run("bash", IO.Path.Combine(Stubs, "..", "database", "setup.sh"))
        End Try
        ' This check comes after Finally, so the database has been set up again before it can
        ' fail.
        Assert.Contains("Peringatan !: Database error buka Xampp Control Panel sekarang ?", Ui.Shown)
    End Sub
End Class
