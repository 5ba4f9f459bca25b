Imports MySql.Data.MySqlClient
Imports System.IO

''' <summary>
''' Manages rows of the user table: a ListView of all users, a form to add, edit or delete one, a
''' photo box and a search box. Every method reuses the same MySqlCmd, MySqlDr and MySqlConn
''' objects, so each one sets its own CommandText and clears leftover parameters before running. The
''' form moves between two modes: new-user mode (Simpan enabled) and edit mode (Update and Hapus
''' enabled).
''' </summary>
Public Class User

    ''' <summary>
    ''' Empties the input fields, both access boxes and the photo. txt_id_user is left as it is, so
    ''' the id shown before stays until KodeOto or a row click replaces it.
    ''' </summary>
    Private Sub bersih()
        txt_nama_user.Text = ""
        txt_password.Text = ""
        Check_admin.Checked = False
        Check_user.Checked = False
        BoxFoto.Image = Nothing
    End Sub
    ''' <summary>
    ''' Unlocks the fields a user may edit. txt_id_user is not among them, so the id only ever comes
    ''' from code.
    ''' </summary>
    Private Sub Aktif()
        txt_nama_user.Enabled = True
        txt_password.Enabled = True
        Check_admin.Enabled = True
        Check_user.Enabled = True
    End Sub
    Private Sub NonAktif()
        txt_nama_user.Enabled = False
        txt_password.Enabled = False
        Check_admin.Enabled = False
        Check_user.Enabled = False
    End Sub
    ''' <summary>
    ''' Proposes the next id in the form USR-PSB-nnnn from the highest id already stored. It runs
    ''' after load, after a delete and when Tambah is clicked.
    ''' </summary>
    Private Sub KodeOto()
        Dim Ada As Boolean
        'Membuat Kode User Otomatis
        Try
            MySqlCmd.CommandText = "Select Count(id_user) As jml from user"
            MySqlCmd.Connection = MySqlConn
            MySqlDr = MySqlCmd.ExecuteReader
            ' If the count row cannot be read, Ada stays False and the first id is proposed.
            If MySqlDr.Read = True Then
                If CDbl(MySqlDr.Item("jml").ToString) > 0 Then
                    Ada = True
                Else
                    Ada = False
                End If
            End If
            MySqlDr.Close()
            If Ada = True Then
                MySqlCmd.CommandText = "SELECT Max(id_user) as Akhir from user"
                MySqlCmd.Connection = MySqlConn
                MySqlDr = MySqlCmd.ExecuteReader()
                If MySqlDr.Read Then
                    ' The id is split on "-" and only the last piece is used as the number.
                    ' Example: Max "USR-PSB-0012" gives "0012", then 13, which is two digits long,
                    ' so two zeros are added to make "USR-PSB-0013".
                    Dim sNumber As String = MySqlDr!akhir
                    Dim arNumber() As String = sNumber.Split("-")
                    Dim Kanan As String = arNumber(UBound(arNumber))
                    Dim Tambah As Integer
                    Tambah = CDbl(Kanan) + 1
                    Dim Bnyk As Integer = Tambah.ToString.Length
                    ' When the new number has four or more digits, Hsl is zero or less and the
                    ' loop adds no zeros. For example, 10000 gives "USR-PSB-10000".
                    Dim Hsl As Integer = 4 - Bnyk
                    Dim Nol As String = ""
                    For a As Integer = 1 To Hsl
                        Nol = Nol + "0"
                    Next
                    txt_id_user.Text = "USR-PSB-" & Nol & Tambah
                End If
                MySqlDr.Close()
            Else
                ' An empty table starts the numbering at 0001.
                txt_id_user.Text = "USR-PSB-0001"
            End If
        Catch ex As Exception
            Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the whole table into the ListView. The column order is id, name, access, password,
    ''' and tabel_user_Click reads SubItems 0 to 3 by exactly these positions.
    ''' </summary>
    Private Sub isi_tabel()
        With MySqlCmd
            .CommandText = "select * from user"
            .Connection = MySqlConn
        End With
        MySqlDa.SelectCommand = MySqlCmd
        MySqlDr = MySqlCmd.ExecuteReader()
        tabel_user.Items.Clear()
        Do While MySqlDr.Read
            With tabel_user.Items.Add(MySqlDr!id_user)
                .subitems.add(MySqlDr!nama_user)
                .subitems.add(MySqlDr!user_akses)
                .subitems.add(MySqlDr!password)
            End With
        Loop
        MySqlCmd.Dispose()
        MySqlDr.Close()
    End Sub
    ''' <summary>
    ''' The list is filled first, then a fresh id is proposed, and the inputs are locked until
    ''' Tambah or a row click.
    ''' </summary>
    Private Sub User_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isi_tabel()
        KodeOto()
        NonAktif()
    End Sub


    ''' <summary>
    ''' The chosen photo is only shown in BoxFoto. It reaches the database when Simpan or Update
    ''' encodes BoxFoto.Image.
    ''' </summary>
    Private Sub CmdFoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdFoto.Click
        Dim objfile As New OpenFileDialog
        objfile.Filter = "Image files (*.jpg)|*.jpg|All files (*.*)|*.*"
        If objfile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The file is read into memory, so it is not held open, and the photo shown before is
            ' released.
            Dim FotoLama As Image = BoxFoto.Image
            BoxFoto.Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(objfile.FileName)))
            If FotoLama IsNot Nothing Then FotoLama.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Puts the clicked row into the form and switches it to edit mode. SelectedItems(0) is the
    ''' first selected row.
    ''' </summary>
    Private Sub tabel_user_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabel_user.Click
        CmdSimpan.Enabled = False
        CmdUpdate.Enabled = True
        CmdHapus.Enabled = True

        Aktif()

        Dim a As ListViewItem = tabel_user.SelectedItems(0)
        txt_id_user.Text = a.SubItems(0).Text
        txt_nama_user.Text = a.SubItems(1).Text
        txt_password.Text = a.SubItems(3).Text

        ' Any access text other than "Administrator" is shown as a normal user.
        If a.SubItems(2).Text = "Administrator" Then
            Check_admin.Checked = True
        Else
            Check_user.Checked = True
        End If

        a = Nothing

        Dim Gambar() As Byte
        ' The photo is not in the ListView, so it is fetched separately by the id just copied into
        ' txt_id_user.
        MySqlCmd.CommandText = "select gambar from user where id_user = @id_user"
        MySqlCmd.Connection = MySqlConn
        ' Cleared before adding, so parameters left by another handler don't clash with @id_user,
        ' and cleared again once the reader has started.
        MySqlCmd.Parameters.Clear()
        MySqlCmd.Parameters.AddWithValue("@id_user", txt_id_user.Text)
        MySqlDr = MySqlCmd.ExecuteReader
        MySqlCmd.Parameters.Clear()
        If MySqlDr.Read Then
            Try
                ' A NULL gambar column makes the cast to Byte() throw, and the Catch then leaves
                ' the photo box empty.
                Gambar = MySqlDr!gambar
                BoxFoto.Image = Image.FromStream(New MemoryStream(Gambar))
                MySqlCmd.Dispose()
                MySqlDr.Close()
            Catch
                BoxFoto.Image = Nothing
            End Try
        End If
        ' Closed also when the user is no longer there.
        MySqlDr.Close()
        MySqlCmd.Dispose()
    End Sub

    ''' <summary>
    ''' Adds a new user after checking that a name, a password and an access level are present and
    ''' that the name is not already taken.
    ''' </summary>
    Private Sub CmdSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSimpan.Click
        Dim Gambar As Byte()
        Dim ms As New IO.MemoryStream
        ' The shown photo is re-encoded in its original format. With no photo, Image is Nothing
        ' and Save throws, so Gambar becomes Nothing.
        Try
            BoxFoto.Image.Save(ms, BoxFoto.image.RawFormat)
            Gambar = ms.ToArray
        Catch ex As Exception
            Gambar = Nothing
        End Try
        ms.close()

        ' If both boxes are checked, Administrator wins. The default "Hak akses" stays only when
        ' neither is checked, and the validation below stops that case before any insert.
        Dim Hak_akses As String = "Hak akses"
        If Check_user.Checked = True Then
            Hak_akses = "User Only"
        End If
        If Check_admin.Checked = True Then
            Hak_akses = "Administrator"
        End If

        ' Errors from the lookup or the insert land in the last Catch, which shows the user name
        ' and the error message.
        Try
            If txt_nama_user.Text <> "" Then
                If txt_password.Text <> "" Then
                    If Check_user.Checked = False And Check_admin.Checked = False Then
                        Windows.Forms.MessageBox.Show("Harap Memilih Hak Akses !", "Peringatan !", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation)
                        Check_user.Focus()
                    Else
                        Dim Ada As Boolean
                        Dim Gambar2() As Byte
                        With MySqlCmd
                            ' Insert and update both save names uppercased, so the lookup also
                            ' uses the uppercased text.
                            .CommandText = "Select * From User where Nama_User = @nama_user ;"
                            .Connection = MySqlConn
                            .Parameters.Clear()
                            .Parameters.AddWithValue("@nama_user", txt_nama_user.Text.ToUpper)
                        End With
                        MySqlDr = MySqlCmd.ExecuteReader
                        MySqlCmd.Parameters.Clear()

                        ' On a duplicate, nothing is inserted. The form instead shows the existing
                        ' user and switches to edit mode. The password box keeps what was typed.
                        If MySqlDr.Read Then
                            Windows.Forms.MessageBox.Show("Nama User " & txt_nama_user.Text & " Telah Digunakan Silahkan Gunakan Yang lain !", "Peringatan !", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation)

                            txt_id_user.Text = MySqlDr!Id_User
                            txt_nama_user.Text = MySqlDr!Nama_User
                            If MySqlDr.Item("User_Akses").ToString = "Administrator" Then
                                Check_admin.Checked = True
                            Else
                                Check_user.Checked = True
                            End If

                            Try
                                Gambar2 = MySqlDr!gambar
                                BoxFoto.Image = Image.FromStream(New MemoryStream(Gambar2))
                            Catch ex As Exception
                                BoxFoto.Image = Nothing
                            End Try

                            CmdSimpan.Enabled = False
                            CmdUpdate.Enabled = True
                            CmdHapus.Enabled = True
                            Ada = True
                        Else
                            Ada = False
                        End If
                        ' Closed before the insert, because the shared command cannot run while
                        ' this reader is still open on the connection.
                        MySqlDr.Close()

                        If Ada = False Then
                            ' Tuliskan Query untuk menyimpan data User
                            With MySqlCmd
                                ' The id comes from the text box that KodeOto filled. Name and
                                ' password are stored uppercased.
                                .CommandText = "insert into user (id_user, nama_user, password, user_akses, gambar) values (@id_user, @nama_user, @password, @user_akses, @gambar)"
                                .Connection = MySqlConn

                                ' Tentukan parameter untuk query insert
                                .Parameters.AddWithValue("@id_user", txt_id_user.Text)
                                .Parameters.AddWithValue("@nama_user", txt_nama_user.Text.ToUpper)
                                .Parameters.AddWithValue("@password", txt_password.Text.ToUpper)
                                .Parameters.AddWithValue("@user_akses", Hak_akses)
                                .Parameters.AddWithValue("@gambar", Gambar)

                                ' Jalankan query
                                .ExecuteNonQuery()
                                ' Parameters are cleared only after a successful execute. If the
                                ' insert throws, they stay on MySqlCmd, which is why Update and
                                ' HapusUser clear them first.
                                .Parameters.Clear()
                            End With

                            MySqlCmd.Dispose()
                            ' After the save the list is reloaded, and the form is cleared and
                            ' locked. txt_id_user still shows the saved id until Tambah asks
                            ' KodeOto for a new one.
                            isi_tabel()
                            Windows.Forms.MessageBox.Show("User " & txt_nama_user.Text & " tersimpan !", "Informasi !", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
                            bersih()
                            NonAktif()
                        End If
                    End If
                Else
                    Windows.Forms.MessageBox.Show("Harap Mengisi Password !", "Peringatan !", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation)
                    txt_password.Focus()
                End If
            Else
                Windows.Forms.MessageBox.Show("Harap Mengisi Nama User !", "Peringatan !", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation)
                txt_nama_user.Focus()
            End If
        Catch ex As Exception
            Windows.Forms.MessageBox.Show("Gagal menyimpan data user : " & txt_nama_user.Text & " ke database ! " & ex.Message, "Peringatan !", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites every column of the row whose id is in txt_id_user, including the photo, which is
    ''' re-encoded from BoxFoto the same way as in Simpan.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUpdate.Click
        Dim Gambar As Byte()
        Dim ms As New IO.MemoryStream
        Try
            BoxFoto.Image.Save(ms, BoxFoto.image.RawFormat)
            Gambar = ms.ToArray
        Catch ex As Exception
            Gambar = Nothing
        End Try
        ms.close()

        ' Chosen by the same rule as in Simpan: Administrator overrides User Only.
        Dim Hak_akses As String = "Hak akses"
        If Check_user.Checked = True Then
            Hak_akses = "User Only"
        End If
        If Check_admin.Checked = True Then
            Hak_akses = "Administrator"
        End If

        Try
            With MySqlCmd
                .CommandText = "update user set nama_user = @nama_user, password = @password, user_akses = @user_akses, gambar = @gambar where id_user = @id_user;"
                .Connection = MySqlConn
                ' Parameters left by a failed insert would otherwise be added twice.
                .Parameters.Clear()

                'Tentukan Nilai Parameter
                .Parameters.AddWithValue("@id_user", txt_id_user.Text)
                .Parameters.AddWithValue("@nama_user", txt_nama_user.Text.ToUpper)
                .Parameters.AddWithValue("@password", txt_password.Text.ToUpper)
                .Parameters.AddWithValue("@user_akses", Hak_akses)
                .Parameters.AddWithValue("@gambar", Gambar)

                'Jalankan Nonqery
                .ExecuteNonQuery()
                .Parameters.Clear()
            End With
            MySqlCmd.Dispose()

            MessageBox.Show("Perubahan data user : " & txt_nama_user.Text & " telah tersimpan !", "Informasi !", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)

            ' The list is reloaded and the fields cleared. The buttons stay in edit mode and the
            ' inputs stay unlocked.
            isi_tabel()
            bersih()
        Catch ex As Exception
            MessageBox.Show("Gagal merubah data user " & txt_nama_user.Text & " ! Error : " & ex.Message & " !", "Error !", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then deletes by the id in txt_id_user. Callers must already have
    ''' passed the login and last-administrator checks in CmdHapus_Click.
    ''' </summary>
    Private Sub HapusUser()
        Try
            If MessageBox.Show("Hapus User " & txt_nama_user.Text & " ?", "Konfirmasi", Windows.Forms.MessageBoxButtons.YesNo, Windows.Forms.MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                With MySqlCmd
                    .CommandText = "delete from user where id_user = @id_user"
                    .Connection = MySqlConn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@id_user", txt_id_user.Text)
                    .ExecuteNonQuery()
                    .Parameters.Clear()
                    .Dispose()
                End With
                MessageBox.Show("User berhasil di  hapus : " & txt_nama_user.Text & " !", "Informasi", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
                isi_tabel()
                bersih()
                ' A new id is proposed from the remaining rows. If the deleted user held the
                ' highest number, that number is offered again: deleting USR-PSB-0013 as the
                ' maximum gives USR-PSB-0013 as the next id.
                KodeOto()
                NonAktif()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs two guards before HapusUser. The logged-in user cannot be deleted, and neither can the
    ''' only administrator.
    ''' </summary>
    Private Sub CmdHapus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdHapus.Click
        Try
            ' The logged-in name comes from Menu_Utama.TxtInfoNamaUser.Title and is compared
            ' case-insensitively by uppercasing both sides.
            If Menu_Utama.TxtInfoNamaUser.Title.ToUpper = txt_nama_user.Text.ToUpper Then
                MessageBox.Show("User " & txt_nama_user.Text & " Sedang Login ! , Tidak Dapat Dihapus !!!", "Peringatan !", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation)
            Else
                Dim Jml_admin As Boolean

                With MySqlCmd
                    .CommandText = "Select count(User_Akses) As Jml from User Where User_Akses = 'Administrator' ;"
                    .Connection = MySqlConn
                End With
                MySqlDr = MySqlCmd.ExecuteReader
                If MySqlDr.Read Then
                    ' Only a count of exactly "1" blocks deletion. Two administrators give "2" and
                    ' allow it, and so does a count of "0".
                    If MySqlDr.Item("Jml").ToString = "1" Then
                        Jml_admin = False
                    Else
                        Jml_admin = True
                    End If
                End If

                MySqlDr.Close()

                ' The role is taken from the checked box on the form, which the row click or the
                ' duplicate lookup filled from the stored access text.
                If Check_admin.Checked = True Then
                    If Jml_admin = True Then

                        HapusUser()
                    Else
                        Windows.Forms.MessageBox.Show("User " & txt_nama_user.Text & " Adalah Satu - satu nya Administrator ! , Tidak boleh di hapus !", "Peringatan !", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation)
                    End If
                Else
                    HapusUser()
                End If
            End If
        Catch ex As Exception
            Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refilters the list on every keystroke. Combo_cari choosing "User Name" searches by name, and
    ''' any other choice searches by id.
    ''' </summary>
    Private Sub txt_cari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_cari.TextChanged

        If Combo_cari.Text = "User Name" Then
            StrSQL = "select * from user where nama_user like @cari"
        Else
            StrSQL = "select * from user where id_user like @cari"
        End If

        MySqlCmd.CommandText = StrSQL
        MySqlCmd.Connection = MySqlConn
        MySqlCmd.Parameters.Clear()
        ' The text is wrapped in % so that it matches anywhere in the value. An empty search box
        ' gives "%%", which matches every row.
        MySqlCmd.Parameters.AddWithValue("@cari", "%" & txt_cari.Text & "%")
        MySqlDa.SelectCommand = MySqlCmd
        MySqlDr = MySqlCmd.ExecuteReader()
        MySqlCmd.Parameters.Clear()

        tabel_user.Items.Clear()
        ' Fills the same four columns in the same order as isi_tabel, so a row click still reads
        ' the right subitems after a search.
        Do While MySqlDr.Read
            With tabel_user.Items.Add(MySqlDr!id_user)
                .subitems.add(MySqlDr!nama_user)
                .subitems.add(MySqlDr!user_akses)
                .subitems.add(MySqlDr!password)
            End With
        Loop
        MySqlCmd.Dispose()
        MySqlDr.Close()
    End Sub


    ''' <summary>
    ''' Switches the form to new-user mode: fields cleared, a fresh id proposed, only Simpan enabled
    ''' and the inputs unlocked.
    ''' </summary>
    Private Sub CmdTambah_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTambah.Click
        bersih()
        KodeOto()

        CmdSimpan.Enabled = True
        CmdUpdate.Enabled = False
        CmdHapus.Enabled = False

        Aktif()

    End Sub
End Class
