' Handles the edit side of the student registration form: deleting a student's records, writing an
' edited record back to the database, and keeping inputs consistent while the user types. Delete
' and update both key every table on the code in txtKodePendaftaran. Both run through the
' connection MySQLConn and the reused command MySQLCmd inside one MySqlTransaction, clearing the
' command's parameters between steps. The update reads every tab, turns radio buttons and
' checkboxes into fixed status strings, rewrites siswa, nilai, wali and syarat, and replaces the
' prestasi rows before a single commit. The other handlers filter keystrokes, keep the child-order
' and sibling-count boxes in step, enable tabs and fields, and copy a selected student into the
' Awal and Akhir fields.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Imaging
Imports MySql.Data.MySqlClient
Partial Class Pendaftaran
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, and either way this handler leaves
    ''' TabWali disabled.
    ''' </summary>
    Private Sub opt_wali_orangtua_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt_wali_orangtua.CheckedChanged
        TabWali.Enabled = False
    End Sub
    ''' <summary>
    ''' The only button is OK, so the switch to TabWali happens once the message box is dismissed.
    ''' </summary>
    Private Sub opt_wali_ganti_Click(ByVal sender As Object, ByVal e As EventArgs) Handles opt_wali_ganti.Click
        If MessageBox.Show("Silahkan mengisi data wali siswa pada tab Wali Siswa !", "Informsai !", MessageBoxButtons.OK, MessageBoxIcon.Information) = DialogResult.OK Then
            TabMenu.ActiveTabPage = TabWali
        End If
    End Sub
    ''' <summary>
    ''' Removes one registration from all five tables in a single transaction, so a failure in any
    ''' of them leaves the other tables untouched.
    ''' </summary>
    Private Sub CmdHapus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdHapus.Click
        Dim Transaksi As MySqlTransaction

        If MessageBox.Show("Hapus data siswa : " & txtNamaSiswa.Text, "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
            Try
                Transaksi = MySQLConn.BeginTransaction
                With MySQLCmd
                    .Connection = MySQLConn
                    .Transaction = Transaksi
                    ' One @kode_daftar parameter is added once and serves all five DELETE
                    ' statements, because only CommandText changes between them.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@kode_daftar", txtKodePendaftaran.Text)
                    .CommandText = "Delete from siswa where kode_daftar = @kode_daftar"
                    .ExecuteNonQuery()
                    .CommandText = "Delete from nilai where kode_daftar = @kode_daftar"
                    .ExecuteNonQuery()
                    .CommandText = "Delete from wali where kode_daftar = @kode_daftar"
                    .ExecuteNonQuery()
                    .CommandText = "Delete from syarat where kode_daftar = @kode_daftar"
                    .ExecuteNonQuery()
                    .CommandText = "Delete from prestasi where kode_daftar = @kode_daftar"
                    .ExecuteNonQuery()
                    .Parameters.Clear()
                End With

                ' The list and the form are refreshed only after the commit succeeds, so a failed
                ' delete leaves the screen showing the record as it was.
                Transaksi.Commit()
                TabelPrestasi.Items.Clear()
                IsiTabelSiswa()
                KodeOto()
                ' This message reads txtNamaSiswa before bersih runs, so keep it ahead of that
                ' call.
                MessageBox.Show("Data siswa " & txtNamaSiswa.Text & " berhasil terhapus !", "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)

                bersih()

                ' With no record loaded after a delete, both save and update are switched off
                ' until another action re-enables them.
                CmdSimpan.Enabled = False
                CmdUpdate.Enabled = False
            Catch ex As Exception
                MessageBox.Show("Gagal hapus data error : " & ex.Message, "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Nothing is rolled back when the transaction could not begin.
                If Transaksi IsNot Nothing Then Transaksi.Rollback()
                ' Parameters are cleared here too because MySQLCmd is reused by later actions, and
                ' a leftover @kode_daftar would clash with the next AddWithValue.
                MySQLCmd.Parameters.Clear()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Writes the whole edited registration back in five steps (siswa, nilai, wali, syarat,
    ''' prestasi) that share one transaction, and commits only after the last step succeeds. The
    ''' student number must not be empty.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUpdate.Click
        If txtNoInduk.Text <> "" Then
            ' The grades must be filled in before an update. An empty or non-numeric average or the
            ' literal "0" sends the user to the grades tab.
            If txt_rata2.Text <> "" And txt_rata2.Text <> "0" And IsNumeric(txt_rata2.Text) Then
                ' The photo is serialized into a byte array in the image's own RawFormat. If
                ' BoxFoto has no image or the save throws, MyByteArray is Nothing and that value
                ' is passed as @gambar.
                Dim MyStream As New MemoryStream
                Dim MyByteArray() As Byte
                Try
                    BoxFoto.Image.Save(MyStream, BoxFoto.Image.RawFormat)
                    MyByteArray = MyStream.ToArray
                Catch ex As Exception
                    MyByteArray = Nothing
                End Try
                MyStream.Close()

                ' The radio buttons and checkboxes are mapped to the fixed text values stored in
                ' the database, so the form holds no separate state for them.
                Dim setatus_anak As String
                Dim jns_kelamin As String = "Jenis Kelamin"
                If (OptSiswaBaru.Checked = True) Then setatus_anak = "Siswa baru" Else setatus_anak = "Siswa Pindahan"
                ' The initial value of jns_kelamin is always overwritten here: an unchecked
                ' OptPria gives the second value.
                If (OptPria.Checked = True) Then jns_kelamin = "Laki-laki" Else jns_kelamin = "Perempuan"
                Dim setatus_wali As String
                Dim setatussiswa As String
                Dim CopyIjazah As String
                Dim FCopySKHUN As String
                Dim FCopyKK As String
                Dim SetBiayaDaftar As String
                Dim SetFotoSiswa As String
                Dim setatus_test As String
                If (opt_wali_orangtua.Checked = True) Then setatus_wali = "Wali Kandung" Else setatus_wali = "Wali Angkat"
                ' The checks run in order, so the first checked option wins. When none of the
                ' three options is checked, the fourth status is stored.
                If (OptTerimaSiswa.Checked = True) Then setatussiswa = "Di Terima" Else If (OptTolakSiswa.Checked = True) Then setatussiswa = "Di Tolak" Else If (OptTerimaBersyarat.Checked = True) Then setatussiswa = "Di Terima Bersyarat" Else setatussiswa = "Belum di Putuskan"
                If (CheckCopyIjazah.Checked = True) Then CopyIjazah = "Telah di kumpulkan" Else CopyIjazah = "Belum di kumpulkan"
                If (CheckCopyKK.Checked = True) Then FCopyKK = "Telah di kumpulkan" Else FCopyKK = "Belum di kumpulkan"
                If (CheckSKHUN.Checked = True) Then FCopySKHUN = "Telah di kumpulkan" Else FCopySKHUN = "Belum di kumpulkan"
                If (CheckRegistrasi.Checked = True) Then SetBiayaDaftar = "Telah di bayar" Else SetBiayaDaftar = "Belum di bayar"
                If (CheckFoto.Checked = True) Then SetFotoSiswa = "Telah di kumpulkan" Else SetFotoSiswa = "Belum di kumpulkan"

                ' The average is compared with the threshold in My.Settings.UNNonSeleksi. At or
                ' above it, the record is marked as not needing the test. Below it, the record is
                ' marked for the test.
                If (txt_rata2.Text >= My.Settings.UNNonSeleksi) Then
                    setatus_test = "Tanpa Test"
                Else
                    setatus_test = "Test"
                End If

                'update data siswa
                Dim Transaksi As MySqlTransaction = Nothing
                Try

                    ' The tables are updated in one transaction. A failed step shows its message,
                    ' the steps before it are rolled back and the update stops, so the success
                    ' message at the end appears only when every table was updated.
                    Transaksi = MySQLConn.BeginTransaction
                    ' MySQLCmd, MySQLConn and StrSQL are not declared in this method. Every later
                    ' step uses the same command object, so the transaction set here covers all
                    ' five steps.
                    MySQLCmd.Transaction = Transaksi
                    StrSQL = "update siswa set nis = @nis, nama = @nama, alamat = " _
                                    & "@alamat, tgl_lahir = @tgl_lahir, tgl_daftar = IFNULL(tgl_daftar, @tgl_daftar), jenis_kelamin = @jenis_kelamin "

                    StrSQL += ", asal_SMP = @asal_SMP, asal_SMA = @asal_SMA, alamat_asal_SMA = @alamat_asal_SMA"

                    StrSQL += ", jenis_daftar = @jenis_daftar, gambar = @gambar , penerimaan = @SetatusPenerimaan, syarat_penerimaan = @syarat_penerimaan"

                    StrSQL += ", kelas_asal = @kelas_asal, test = @test, alamat_asal_SMP = @alamat_asal_SMP where kode_daftar = @kode_daftar"

                    With MySQLCmd
                        ' The SQL uses only named parameters. The order of the AddWithValue calls
                        ' below does not have to follow their order in the statement.
                        .CommandText = StrSQL
                        .Connection = MySQLConn
                        .Parameters.AddWithValue("@jenis_kelamin", jns_kelamin)
                        ' The birth date is sent as a text value formatted year/month/day, with
                        ' the time part dropped through .Date.
                        .Parameters.AddWithValue("@tgl_lahir", DateTglLahir.Value.Date.ToString("yyyy/MM/dd"))
                        ' The registration date is kept; today's date fills it only where none was
                        ' stored.
                        .Parameters.AddWithValue("@tgl_daftar", Date.Now.ToString("yyyy/MM/dd"))
                        ' The whole photo column is overwritten on every update, including with
                        ' Nothing when no image could be saved.
                        .Parameters.AddWithValue("@gambar", MyByteArray)
                        .Parameters.AddWithValue("@jenis_daftar", setatus_anak)
                        .Parameters.AddWithValue("@SetatusPenerimaan", setatussiswa)
                        .Parameters.AddWithValue("@test", setatus_test)
                        .Parameters.AddWithValue("@nis", txtNoInduk.Text)
                        .Parameters.AddWithValue("@nama", txtNamaSiswa.Text)
                        .Parameters.AddWithValue("@alamat", txtAlamatSiswa.Text)
                        .Parameters.AddWithValue("@asal_SMP", txtAsalSekolah.Text)
                        .Parameters.AddWithValue("@asal_SMA", txtAsalSMAPindahan.Text)
                        .Parameters.AddWithValue("@alamat_asal_SMA", txtAlamatAsalPindahan.Text)
                        .Parameters.AddWithValue("@syarat_penerimaan", TxtSyaratDiterima.Text)
                        .Parameters.AddWithValue("@kelas_asal", ComboKelas.Text)
                        .Parameters.AddWithValue("@alamat_asal_SMP", txtAlamatSMP.Text)
                        ' kode_daftar only selects the row in the WHERE clause and is not changed.
                        .Parameters.AddWithValue("@kode_daftar", txtKodePendaftaran.Text)
                        .ExecuteNonQuery()
                    End With
                    MySQLCmd.Dispose()
                    ' The parameters are cleared so the nilai step can add its own @kode_daftar
                    ' without a duplicate name.
                    MySQLCmd.Parameters.Clear()

                Catch ex As Exception
                    MySQLCmd.Dispose()
                    MySQLCmd.Parameters.Clear()
                    MessageBox.Show("Gagal update ke tabel siswa : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    If Transaksi IsNot Nothing Then Transaksi.Rollback()
                    Exit Sub
                End Try

                'update data nilai
                Try
                    ' Assigning kode_daftar to the same value it is matched on leaves the key
                    ' unchanged, and only the grade columns take new values.
                    StrSQL = "update nilai set kode_daftar = @kode_daftar, mtk = @mtk, ipa = " _
                                    & "@ipa, ips = @ips"

                    StrSQL += ", b_eng = @b_eng, b_ind = @b_ind, avg_un = @avg_un, avg_seleksi = @avg_seleksi"

                    StrSQL += ", nilai_total = @nilai_total where kode_daftar = @kode_daftar ;"

                    MySQLCmd.CommandText = StrSQL
                    MySQLCmd.Connection = MySQLConn
                    MySQLCmd.Parameters.AddWithValue("@kode_daftar", txtKodePendaftaran.Text)
                    MySQLCmd.Parameters.AddWithValue("@mtk", txt_mtk.Text)
                    MySQLCmd.Parameters.AddWithValue("@ipa", txt_ipa.Text)
                    MySQLCmd.Parameters.AddWithValue("@ips", txt_ips.Text)
                    MySQLCmd.Parameters.AddWithValue("@b_eng", txt_en.Text)
                    MySQLCmd.Parameters.AddWithValue("@b_ind", txt_bi.Text)
                    ' The average, selection score and total are stored exactly as the text boxes
                    ' show them. Only the average was checked as numeric before this point.
                    MySQLCmd.Parameters.AddWithValue("@avg_un", txt_rata2.Text)
                    MySQLCmd.Parameters.AddWithValue("@avg_seleksi", TxtNilaiSeleksi.Text)
                    MySQLCmd.Parameters.AddWithValue("@nilai_total", txtTotalNilai.Text)
                    MySQLCmd.ExecuteNonQuery()
                    MySQLCmd.Parameters.Clear()

                Catch ex As Exception
                    MySQLCmd.Dispose()
                    MySQLCmd.Parameters.Clear()
                    MessageBox.Show("Gagal update ke tabel nilai : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' This rollback also undoes the siswa update from the first step.
                    Transaksi.Rollback()
                    Exit Sub
                End Try

                'update data wali 
                Try
                    StrSQL = "update wali set kode_daftar = @kode_daftar, nama_ayah = @nama_ayah, alamat_ayah = " _
                                & "@alamat_ayah"

                    StrSQL += ", agama_ayah = @agama_ayah, pekerjaan_ayah = @pekerjaan_ayah, pendidikan_ayah = @pendidikan_ayah"

                    StrSQL += ", nama_ibu = @nama_ibu, alamat_ibu = @alamat_ibu, agama_ibu = @agama_ibu, pekerjaan_ibu = @pekerjaan_ibu"

                    StrSQL += ", pendidikan_ibu = @pendidikan_ibu, anak_ke = @anak_ke, jml_saudara = @jml_saudara" _
                                & ", setatus_anak = @setatus_anak"

                    ' setatus_wali is stored as one of two fixed values, depending only on whether
                    ' opt_wali_orangtua is checked.
                    StrSQL += ", setatus_wali = @setatus_wali, nama_wali = @nama_wali, alamat_wali = @alamat_wali, pekerjaan_wali = " _
                                & "@pekerjaan_wali"

                    StrSQL += ", agama_wali = @agama_wali, pendidikan_wali = @pendidikan_wali, hubungan_wali = @hubungan_wali"

                    StrSQL += " , penghasilan_ortu = @penghasilan_ortu , penghasilan_wali = @penghasilan_wali where kode_daftar = @kode_daftar ;"

                    With MySQLCmd
                        .CommandText = StrSQL
                        .Parameters.AddWithValue("@setatus_wali", setatus_wali)
                        .Parameters.AddWithValue("@kode_daftar", txtKodePendaftaran.Text)
                        .Parameters.AddWithValue("@nama_ayah", txt_ayah.Text)
                        .Parameters.AddWithValue("@alamat_ayah", txt_alm_ayah.Text)
                        .Parameters.AddWithValue("@agama_ayah", Combo_agama_ayah.Text)
                        .Parameters.AddWithValue("@pekerjaan_ayah", txt_kerja_ayah.Text)
                        .Parameters.AddWithValue("@pendidikan_ayah", Combo_pendidikan_ayah.Text)
                        .Parameters.AddWithValue("@nama_ibu", txt_ibu.Text)
                        .Parameters.AddWithValue("@alamat_ibu", txt_alm_ibu.Text)
                        .Parameters.AddWithValue("@agama_ibu", Combo_agama_ibu.Text)
                        .Parameters.AddWithValue("@pekerjaan_ibu", txt_kerja_ibu.Text)
                        .Parameters.AddWithValue("@pendidikan_ibu", Combo_pendidikan_ibu.Text)
                        .Parameters.AddWithValue("@anak_ke", txt_anak_ke.Text)
                        .Parameters.AddWithValue("@jml_saudara", txt_saudara.Text)
                        ' The child status comes from the Combo_anak text, which is separate from
                        ' the registration type setatus_anak derived earlier from OptSiswaBaru.
                        .Parameters.AddWithValue("@setatus_anak", Combo_anak.Text)
                        .Parameters.AddWithValue("@nama_wali", txt_wali.Text)
                        .Parameters.AddWithValue("@alamat_wali", txt_alm_wali.Text)
                        .Parameters.AddWithValue("@pekerjaan_wali", txt_kerja_wali.Text)
                        .Parameters.AddWithValue("@agama_wali", Combo_Agama_wali.Text)
                        .Parameters.AddWithValue("@pendidikan_wali", Combo_pendidikan_wali.Text)
                        .Parameters.AddWithValue("@hubungan_wali", Combo_hubwali.Text)
                        ' Both income fields are passed as text, and the parent total comes from a
                        ' box whose KeyPress accepts only digits and backspace.
                        .Parameters.AddWithValue("@penghasilan_ortu", txtTotalPenghasilanOrtu.Text)
                        .Parameters.AddWithValue("@penghasilan_wali", txtPenghasilanWali.Text)
                        .ExecuteNonQuery()
                    End With
                    MySQLCmd.Parameters.Clear()
                Catch ex As Exception
                    MySQLCmd.Dispose()
                    MySQLCmd.Parameters.Clear()
                    MessageBox.Show("Gagal update ke tabel wali : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Transaksi.Rollback()
                    Exit Sub
                End Try

                'update data syarat
                MySQLCmd.Parameters.Clear()
                ' The quoted values come only from the fixed strings chosen from the checkboxes
                ' above, never from typed text.
                Try
                    ' Only @kode_daftar is a parameter here. The five status strings are
                    ' concatenated into the statement itself.
                    StrSQL = "Update syarat set kode_daftar = @kode_daftar, FotoCopyIjazah	 = '" _
                            & CopyIjazah & "', FotoSiswa	= '" & SetFotoSiswa & "', BiayaDaftar	 = '" & SetBiayaDaftar & "'"

                    StrSQL += ", FotoCopySKHUN = '" & FCopySKHUN & "', FotoCopyKK = '" & FCopyKK & "' where kode_daftar = @kode_daftar ;"

                    MySQLCmd.CommandText = StrSQL
                    MySQLCmd.Parameters.AddWithValue("@kode_daftar", txtKodePendaftaran.Text)
                    MySQLCmd.ExecuteNonQuery()
                    MySQLCmd.Parameters.Clear()
                    MySQLCmd.Dispose()
                Catch ex As Exception
                    MySQLCmd.Parameters.Clear()
                    MessageBox.Show("Gagal update ke tabel syarat : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' A failure here rolls back the siswa, nilai and wali updates as well.
                    Transaksi.Rollback()
                    Exit Sub
                End Try

                'update data prestasi
                Try
                    With MySQLCmd
                        ' The achievements are replaced rather than edited: every stored row for
                        ' this code is deleted, then each list row is inserted again. An empty
                        ' list therefore leaves no prestasi rows for the student.
                        .CommandText = "Delete From Prestasi Where kode_daftar = @kode_daftar ;"
                        .Connection = MySQLConn
                        .Parameters.AddWithValue("@kode_daftar", txtKodePendaftaran.Text)
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With

                    ' Example: with three rows in the list, baris runs 1, 2, 3 while intItemCount
                    ' reads rows 0, 1 and 2, so each row is inserted once.
                    If TabelPrestasi.Items.Count > 0 Then
                        Dim baris As Integer
                        Dim intItemCount As Integer = 0
                        ' baris counts 1 to Count only to set the number of passes, and intItemCount is the
                        ' 0-based row index. In each row, the item text is kode_prestasi and
                        ' SubItems 1, 2 and 3 hold the name, level and year.
                        For baris = 1 To TabelPrestasi.Items.Count
                            With MySQLCmd
                                .CommandText = "Insert into prestasi (kode_prestasi, kode_daftar, Nama_prestasi, Tingkat, Tahun) Values "
                                .CommandText += "(@kode_prestasi, @kode_daftar"
                                .CommandText += ", @Nama_prestasi"
                                .CommandText += ", @Tingkat"
                                .CommandText += ", @Tahun) ;"
                                .Parameters.AddWithValue("@kode_prestasi", TabelPrestasi.Items.Item(intItemCount).Text)
                                .Parameters.AddWithValue("@kode_daftar", txtKodePendaftaran.Text)
                                .Parameters.AddWithValue("@Nama_prestasi", TabelPrestasi.Items.Item(intItemCount).SubItems(1).Text)
                                .Parameters.AddWithValue("@Tingkat", TabelPrestasi.Items.Item(intItemCount).SubItems(2).Text)
                                .Parameters.AddWithValue("@Tahun", TabelPrestasi.Items.Item(intItemCount).SubItems(3).Text)
                                .Connection = MySQLConn
                                .ExecuteNonQuery()
                                ' Clearing after each insert stops the next row from adding the
                                ' same five parameter names a second time.
                                .Parameters.Clear()
                            End With
                            intItemCount = intItemCount + 1
                        Next
                        ' IsiPrestasi runs here before the commit, and runs again after it below.
                        IsiPrestasi()
                    End If
                Catch ex As Exception
                    MySQLCmd.Parameters.Clear()
                    MessageBox.Show(ex.Message)
                    Transaksi.Rollback()
                    Exit Sub
                End Try
                ' Reached only when all five steps succeed, because every catch block rolls back
                ' and leaves the method.
                Transaksi.Commit()

                MessageBox.Show("Data siswa berhasil di update ! : " & txtNamaSiswa.Text, "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The list and achievements are reloaded after the commit so they show the stored
                ' values.
                IsiTabelSiswa()
                IsiPrestasi()
            Else
                MessageBox.Show("Harap melengkapi data nilai siswa terlebih dahulu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' After the warning, the form moves to the grades tab with the cursor in the first
                ' grade box so the missing values can be entered.
                TabMenu.ActiveTabPage = TabNilaiSiswa
                txt_mtk.Focus()
            End If
        Else
            ' An empty student number stops the update before anything is read or written.
            MessageBox.Show("No Induk Siswa tidak boleh kosong !")
        End If
    End Sub
    Private Sub txt_anak_ke_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_anak_ke.KeyPress
        ' Allows digits, backspace and the decimal point, and blocks every other key.
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or e.KeyChar = ControlChars.Back Or e.KeyChar = "." Then
            ' Leaving Handled False lets the key reach the text box. Setting it True discards the
            ' key.
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Keeps the child's birth order no greater than the number of siblings. An empty box becomes
    ''' 1, and an empty sibling count copies the birth order.
    ''' </summary>
    Private Sub txt_anak_ke_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_anak_ke.TextChanged
        If txt_anak_ke.Text = "" Then
            ' Setting Text raises TextChanged again. The second pass finds "1" and stops, unless
            ' the sibling count is below 1.
            txt_anak_ke.Text = 1
        End If

        If txt_saudara.Text = "" Then
            txt_saudara.Text = txt_anak_ke.Text
        End If

        ' Example: birth order 3 with 2 siblings shows the warning and resets the order to 1. Text
        ' CInt cannot convert, such as "." alone, goes to the catch block and also becomes 1.
        Try
            ' CInt rounds decimals, so a value such as 2.6 is compared as 3.
            Dim ankeke As Integer = CInt(txt_anak_ke.Text)
            Dim Saudara As Integer = CInt(txt_saudara.Text)
            If ankeke > Saudara Then
                MessageBox.Show("Urutan anak tidak sesuai ! : Anak ke " & txt_anak_ke.Text, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txt_anak_ke.Text = 1
            End If
        Catch ex As Exception
            txt_anak_ke.Text = 1
        End Try
    End Sub
    ''' <summary>
    ''' Same filter as txt_anak_ke: digits, backspace and the decimal point.
    ''' </summary>
    Private Sub txt_saudara_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_saudara.KeyPress
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or e.KeyChar = ControlChars.Back Or e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The mirror of the birth-order check: a sibling count below the birth order, or one that is
    ''' empty or does not convert, is reset to the birth order. Example: order 4 and count 2 sets
    ''' the count to 4.
    ''' </summary>
    Private Sub txt_saudara_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_saudara.TextChanged
        If txt_saudara.Text = "" Then
            txt_saudara.Text = txt_anak_ke.Text
        End If

        Try
            Dim ankeke As Integer = CInt(txt_anak_ke.Text)
            Dim Saudara As Integer = CInt(txt_saudara.Text)
            If ankeke > Saudara Then
                MessageBox.Show("Jumlah saudara tidak sesuai ! : " & txt_saudara.Text, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txt_saudara.Text = txt_anak_ke.Text
            End If
        Catch ex As Exception
            txt_saudara.Text = txt_anak_ke.Text
        End Try
    End Sub
    ''' <summary>
    ''' Choosing the parents as guardian moves straight to TabSyarat, skipping the guardian tab that
    ''' the CheckedChanged handler disables.
    ''' </summary>
    Private Sub opt_wali_orangtua_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt_wali_orangtua.Click
        TabMenu.ActiveTabPage = TabSyarat
    End Sub
    Private Sub txtNamaSiswa_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNamaSiswa.KeyPress
        ' Blocks the digits 0 to 9 in the name and lets every other key through. Backspace sorts
        ' below "0", so the first test already lets it pass.
        If e.KeyChar < "0" Or e.KeyChar > "9" Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub txtNamaSiswa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNamaSiswa.TextChanged
        ' Mirrors the name into LabelNamaSiswa on every keystroke.
        LabelNamaSiswa.Text = txtNamaSiswa.Text
    End Sub
    ''' <summary>
    ''' The conditions box can be edited only while conditional acceptance is chosen. Checking it
    ''' also moves the cursor there.
    ''' </summary>
    Private Sub OptTerimaBersyarat_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptTerimaBersyarat.CheckedChanged
        If OptTerimaBersyarat.Checked = True Then
            TxtSyaratDiterima.Enabled = True
            TxtSyaratDiterima.Focus()
        Else
            TxtSyaratDiterima.Enabled = False
        End If
    End Sub
    Private Sub txtTotalNilai_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalNilai.TextChanged
        LabelTotalNilai.Text = txtTotalNilai.Text

        ' TabPenerimaan is available only while a total score is present, so a decision cannot be
        ' set before the grades produce one.
        If txtTotalNilai.Text <> "" Then
            TabPenerimaan.Enabled = True
        Else
            TabPenerimaan.Enabled = False
        End If
    End Sub
    Private Sub OptTolakSiswa_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptTolakSiswa.CheckedChanged
        ' Changing the outright-reject option in either direction empties the conditions text.
        TxtSyaratDiterima.Text = ""
    End Sub
    Private Sub OptTerimaSiswa_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptTerimaSiswa.CheckedChanged
        ' Changing the plain-accept option in either direction empties the conditions text as
        ' well, so leftover conditions do not carry over.
        TxtSyaratDiterima.Text = ""
    End Sub
    Private Sub DateTglLahir_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTglLahir.ValueChanged
        ' A birth date is accepted only if it is earlier than the current moment. A later value is
        ' replaced with the current date and time, and the picker takes focus again.
        If Not (DateTglLahir.Value < Now) Then
            MessageBox.Show("Tanggal yang anda pilih tidak falid !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            DateTglLahir.Value = Now
            DateTglLahir.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The copy menu is attached to tabel_siswa only while TabSyarat is active, so right-clicking
    ''' the list elsewhere shows no menu.
    ''' </summary>
    Private Sub TabSyarat_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabSyarat.Activated
        tabel_siswa.ContextMenuStrip = ContextMenuTabel
    End Sub
    Private Sub TabSyarat_Deactivated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabSyarat.Deactivated
        ' Leaving the tab detaches the menu and resets both the Awal and Akhir sets to their bare
        ' label prefixes. These are the same prefixes that the copy handlers write before the
        ' values.
        tabel_siswa.ContextMenuStrip = Nothing
        TxtAwalKdDaftar.Text = ""
        LabelNamaAwal.Text = "Nama Calon Siswa    : "
        LabelNoIndukAwal.Text = "Nomor Induk Siswa  : "
        LabelSMPAwal.Text = "Asal SMP Siswa         : "

        TxtAkhirKdDaftar.Text = ""
        LabelNamaAkhir.Text = "Nama Calon Siswa    : "
        LabelNoIndukAkhir.Text = "Nomor Induk Siswa  : "
        LabelSMPAkhir.Text = "Asal SMP Siswa         : "
    End Sub
    Private Sub CopyKeCetakAwalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyKeCetakAwalToolStripMenuItem.Click
        ' Takes the selected row of tabel_siswa, and does nothing when none is selected. Column 0 is
        ' kode_daftar, 1 the student number, 2 the name and 7 the origin SMP.
        If tabel_siswa.SelectedItems.Count = 0 Then Exit Sub
        With tabel_siswa.SelectedItems(0)
            TxtAwalKdDaftar.Text = .SubItems(0).Text
            LabelNamaAwal.Text = "Nama Calon Siswa    : " & .SubItems(2).Text
            LabelNoIndukAwal.Text = "Nomor Induk Siswa  : " & .SubItems(1).Text
            LabelSMPAwal.Text = "Asal SMP Siswa         : " & .SubItems(7).Text
        End With
    End Sub
    Private Sub CopyKeCetakAkhirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyKeCetakAkhirToolStripMenuItem.Click
        ' Same as the Awal copy, but fills the Akhir set of fields from the selected row.
        If tabel_siswa.SelectedItems.Count = 0 Then Exit Sub
        With tabel_siswa.SelectedItems(0)
            TxtAkhirKdDaftar.Text = .SubItems(0).Text
            LabelNamaAkhir.Text = "Nama Calon Siswa    : " & .SubItems(2).Text
            LabelNoIndukAkhir.Text = "Nomor Induk Siswa  : " & .SubItems(1).Text
            LabelSMPAkhir.Text = "Asal SMP Siswa         : " & .SubItems(7).Text
        End With
    End Sub
    ''' <summary>
    ''' Accepts only digits and backspace. Unlike the birth-order and sibling boxes, the decimal
    ''' point is blocked here.
    ''' </summary>
    Private Sub txtTotalPenghasilanOrtu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTotalPenghasilanOrtu.KeyPress
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
End Class
