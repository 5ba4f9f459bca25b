' Backs up and restores the application's MySQL database by running the MySQL command-line tools
' from a chosen server folder. It also keeps the setting for which server install to use, XAMPP or
' standalone MySQL, and where it lives. On load the saved settings pick the option and fill the
' server folder, which both the backup and restore actions read. Restore drops tables through the
' shared MySQL.MySqlCmd and MySqlConn, then feeds the dump to mysql through cmd.exe and waits for
' it. Backup launches mysqldump and returns at once, and setting changes reach My.Settings only
' when saved.
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Data.OleDb
Public Class Backup
    Private Sub Backup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.TipeDatabase = "XAMPP" Then
            Me.OptDatabaseXampp.Checked = True
            ' XAMPP keeps its MySQL server in a mysql subfolder, so a LokasiXAMPP of C:\xampp
            ' gives C:\xampp\mysql.
            Me.TxtFolderDatabase.Text = My.Settings.LokasiXAMPP & "\mysql"
        Else
            Me.OptDatabaseMySQL.Checked = True
            ' Joining with "" turns a Nothing setting into an empty string.
            Me.TxtFolderDatabase.Text = My.Settings.LokasiMySQL & ""
        End If

        Me.txtSetingFolderXampp.Text = My.Settings.LokasiXAMPP
        Me.txtSetingFolderMySQL.Text = My.Settings.LokasiMySQL
    End Sub

    Private Sub CmdBackupFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdBackupFolder.Click
        Dim DialogFolder As New FolderBrowserDialog
        ' The dialog result is not checked: cancelling a fresh dialog leaves SelectedPath empty,
        ' which disables backup.
        DialogFolder.ShowDialog()
        Me.TxtFolderBackup.Text = DialogFolder.SelectedPath
        If Me.TxtFolderBackup.Text <> "" Then
            Me.CmdBackup.Enabled = True
        Else
            Me.CmdBackup.Enabled = False
        End If
    End Sub

    Private Sub CmdFolderMySQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdFolderMySQL.Click
        Dim DialogFolder As New FolderBrowserDialog
        DialogFolder.ShowDialog()
        ' This folder also feeds backup and restore, and restore is enabled only while it is
        ' non-empty.
        Me.TxtFolderDatabase.Text = DialogFolder.SelectedPath
        If Me.TxtFolderDatabase.Text <> "" Then
            Me.CmdRestore.Enabled = True
        Else
            Me.CmdRestore.Enabled = False
        End If
    End Sub

    Private Sub CmdRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRestore.Click
        ' Choosing No leaves the database untouched.
        If MessageBox.Show("Proses Restore database akan menghapus database " & My.Settings.NamaDatabase & " dan mengganti nya dengan : " & Me.txtRestore.Text & " Restore sekarang ?", "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            ' Nothing is dropped unless the restore file and the bin folder's mysql are there.
            If Not File.Exists(Me.txtRestore.Text) OrElse Not File.Exists(Me.TxtFolderDatabase.Text & "\bin\mysql.exe") Then
                MessageBox.Show("File restore atau mysql.exe di folder bin tidak ditemukan ! Database tidak diubah.", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Try

                ' The tables are dropped first so the dump can recreate them; if the later mysql
                ' step fails, they stay dropped and the failure is reported below.
                MySQL.MySqlCmd.CommandText = "drop tables IF EXISTS jurusan, nilai, other, siswa, syarat, user, wali"
                ' Only the seven listed tables are dropped, and any other tables stay next to
                ' whatever the dump recreates.
                MySQL.MySqlCmd.Connection = MySQL.MySqlConn
                MySQL.MySqlCmd.ExecuteNonQuery()
                Dim cmdProc As New Process
                With cmdProc
                    ' cmd.exe is used because the < redirection in the command below is a shell
                    ' feature that Process cannot do itself.
                    .StartInfo.FileName = "cmd.exe"
                    .StartInfo.UseShellExecute = False
                    ' Running in the bin folder makes the bare mysql resolve to the bin\mysql.exe
                    ' checked above.
                    .StartInfo.WorkingDirectory = "" & Me.TxtFolderDatabase.Text & "\bin"
                    .StartInfo.RedirectStandardInput = True
                    .StartInfo.RedirectStandardOutput = True
                    .Start()
                End With
                Dim InputCmd As StreamWriter = cmdProc.StandardInput
                ' Quotes are stripped from the path before it is wrapped in quotes, so a path with
                ' spaces stays one argument. The password is joined to -p because mysql reads it
                ' inline only without a space.
                InputCmd.WriteLine("mysql -u " & My.Settings.DatabaseUser & " -p" & My.Settings.DatabasePass & " " & My.Settings.NamaDatabase & " < """ & Me.txtRestore.Text.Replace("""", "") & """")
                ' Closing stdin ends cmd's input so it exits after this one command; otherwise
                ' WaitForExit would not return.
                InputCmd.Close()
                cmdProc.WaitForExit()
                ' cmd ends with the exit code of mysql, its last command: not 0 is a failed import.
                If cmdProc.ExitCode <> 0 Then MessageBox.Show("Restore database gagal ! Periksa file restore : " & Me.txtRestore.Text, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmdProc.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub cmdPilihFileRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPilihFileRestore.Click
        Dim DialogFile As New OpenFileDialog
        ' The .sql filter comes first, so it is the one shown initially.
        DialogFile.Filter = "MySQL files (*.sql)|*.sql|All files (*.*)|*.*"
        ' Only OK replaces the path, so cancelling keeps the earlier choice.
        If DialogFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.txtRestore.Text = DialogFile.FileName
        End If
    End Sub

    Private Sub CmdBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdBackup.Click
        Try
            Dim FileMysqldump As String = "" & Me.TxtFolderDatabase.Text & "\bin\mysqldump.exe"
            ' -r names the output file, built as NamaDatabase_ddMMyyyy_H-M.sql. Hour and minute
            ' are not zero-padded, so a run at 9:05 ends in _9-5.sql.
            Dim Argumen As String = "-u " & My.Settings.DatabaseUser & " -p " & My.Settings.NamaDatabase & " -r """ & Me.TxtFolderBackup.Text.Replace("""", "") & "\" & My.Settings.NamaDatabase & "_" & Format(Now, "ddMMyyyy") & "_" & Now.Hour.ToString & "-" & Now.Minute.ToString & ".sql"""
            ' Start returns without waiting, so a failing mysqldump is not reported here; only a
            ' launch error reaches the Catch.
            System.Diagnostics.Process.Start(FileMysqldump, Argumen)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub txtSetingFolderXampp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSetingFolderXampp.Click
        Dim DialogFolder As New FolderBrowserDialog
        ' Only OK changes the text, so cancelling keeps the current folder.
        If DialogFolder.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.txtSetingFolderXampp.Text = DialogFolder.SelectedPath
        End If
    End Sub

    Private Sub txtSetingFolderMySQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSetingFolderMySQL.Click
        Dim DialogFolder As New FolderBrowserDialog
        If DialogFolder.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.txtSetingFolderMySQL.Text = DialogFolder.SelectedPath
        End If
    End Sub

    Private Sub CmdSimpanSeting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSimpanSeting.Click
        ' Load tests only for "XAMPP", so any other stored value selects the MySQL option.
        If Me.OptDatabaseXampp.Checked = True Then
            My.Settings.TipeDatabase = "XAMPP"
        Else
            My.Settings.TipeDatabase = "MySQL"
        End If
        My.Settings.LokasiXAMPP = Me.txtSetingFolderXampp.Text
        My.Settings.LokasiMySQL = Me.txtSetingFolderMySQL.Text
        ' TxtFolderDatabase is not rebuilt from the new settings until the form loads again.
        My.Settings.Save()
        MessageBox.Show("Perubahan seting tersimpan !", "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub OptDatabaseMySQL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptDatabaseMySQL.CheckedChanged
        ' Each option handler acts only when its option becomes checked, so once one is checked
        ' only its folder box stays enabled.
        If OptDatabaseMySQL.Checked = True Then
            Me.txtSetingFolderMySQL.Enabled = True
            Me.txtSetingFolderXampp.Enabled = False
        End If
    End Sub

    Private Sub OptDatabaseXampp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptDatabaseXampp.CheckedChanged
        If OptDatabaseXampp.Checked = True Then
            Me.txtSetingFolderXampp.Enabled = True
            Me.txtSetingFolderMySQL.Enabled = False
        End If
    End Sub
End Class
