Imports MySql.Data.MySqlClient, MySql.Data
Imports System.Data.SqlTypes
Imports System.IO
Imports System.Drawing
Imports AForge.Controls
Imports AForge.Video.DirectShow
Imports AForge.Video
Partial Public Class Pendaftaran
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves a new registration. Checks run top to bottom and stop at the first missing or invalid
    ''' value, which gets one warning and focus. The order of the nested checks therefore decides
    ''' which message the user sees when several fields are empty. Only after all checks pass does
    ''' the handler write the student, grades, guardian, checklist and achievement rows.
    ''' </summary>
    Private Sub CmdSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSimpan.Click
        'Data safety
        If txtNoInduk.Text <> "" Then
            ' The student name is the second required field. When it is empty, the matching Else
            ' at the bottom of this handler shows its warning and puts focus in txtNamaSiswa, and
            ' nothing is written. The test only compares with the empty string, so a name made
            ' only of spaces passes and is stored as it is.
            If txtNamaSiswa.Text <> "" Then
                If txtNoInduk.Text <> "" Then
                    ' A birth date of today or later is refused. Only dates strictly before today
                    ' pass.
                    If DateTglLahir.Value = Now.Date Or DateTglLahir.Value.Date >= Now.Date Then 'hati hati
                        ' Example: if today's date or any later date is picked, this warning shows
                        ' and the save stops here. A date one day before today passes on to the
                        ' address check.
                        MessageBox.Show("Tanggal Lahir Tidak Falid !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ' Focus goes back to the date picker so the user can choose an earlier
                        ' date before pressing save again.
                        DateTglLahir.Focus()
                    Else

                        ' These checks are reached only when the birth date is valid. Student
                        ' address, SMP of origin and major follow in that order, and each needs
                        ' any non-empty text.
                        If txtAlamatSiswa.Text <> "" Then
                            ' txtAsalSekolah holds the SMP of origin and is sent below as
                            ' @asal_SMP. Its address box, txtAlamatSMP, is sent as
                            ' @alamat_asal_SMP without any check. This is also the box whose text
                            ' is copied into LabelAsalSMP whenever txtAlamatSMP changes.
                            If txtAsalSekolah.Text <> "" Then

                                ' ComboJurusan is judged by its Text, so typed text that matches
                                ' no list entry still passes and is stored as @jurusan.
                                If ComboJurusan.Text <> "" Then
                                    ' Gender is checked only after the major. A missing major
                                    ' therefore hides a missing gender until the next attempt.
                                    If OptPria.Checked = False And OptWanita.Checked = False Then
                                        MessageBox.Show("Harap Memilih Jenis Kelamin Siswa !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                        ' Focus goes to txtNamaSiswa, not to either gender option,
                                        ' so the user has to move to the options themselves.
                                        txtNamaSiswa.Focus()
                                    Else
                                        ' If neither new nor transfer is checked, the save stops
                                        ' here. Once one is checked, Daftar below is derived from
                                        ' OptSiswaBaru alone.
                                        If OptSiswaBaru.Checked = False And OptSiswaPindahan.Checked = False Then
                                            MessageBox.Show("Harap Memilih Jenis Pendaftaran !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                            ' Focus is put on the new-student option, the first of
                                            ' the pair.
                                            OptSiswaBaru.Focus()
                                        Else
                                            ' The transfer checks leave with Exit Sub instead of
                                            ' nesting further. A new student skips them and
                                            ' reaches the insert with asal SMA, kelas asal and
                                            ' alamat asal SMA sent as whatever the boxes hold,
                                            ' possibly empty.
                                            If OptSiswaPindahan.Checked = True Then
                                                ' For a transfer student the three transfer fields
                                                ' are checked in the order school, class, address.
                                                ' The first empty one shows its message and ends the
                                                ' handler before the grade checks.
                                                If txtAsalSMAPindahan.Text <> "" Then
                                                    ' ComboKelas is judged by its Text. Typed text
                                                    ' counts as filled and reaches @kelas_asal
                                                    ' unchanged.
                                                    If ComboKelas.Text <> "" Then
                                                        ' When the transfer address is filled, no message
                                                        ' appears and control drops out of the transfer
                                                        ' block to the grade checks.
                                                        If txtAlamatAsalPindahan.Text = "" Then
                                                            MessageBox.Show("Harap Mengisi Alamat Asal SMA !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                            txtAlamatAsalPindahan.Focus()
                                                            ' Exit Sub leaves before the photo is encoded and
                                                            ' before any database work.
                                                            Exit Sub
                                                        End If
                                                    Else
                                                        MessageBox.Show("Harap Memilih Kelas Asal !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                        ComboKelas.Focus()
                                                        Exit Sub
                                                    End If
                                                Else
                                                    ' When all three transfer fields are empty, this is
                                                    ' the only message the user sees on this attempt.
                                                    MessageBox.Show("Harap Mengisi Asal SMA Pindahan !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                    txtAsalSMAPindahan.Focus()
                                                    Exit Sub
                                                End If


                                            End If
                                            ' This check must stay ahead of the CDbl call further
                                            ' down, because it keeps empty and non-numeric text
                                            ' out of that conversion. The subject scores that follow are
                                            ' compared only with the literal text "0", so any
                                            ' other text passes on to the insert unchanged.
                                            If txt_rata2.Text <> "" And txt_rata2.Text <> "0" And IsNumeric(txt_rata2.Text) Then
                                                ' The subject scores are checked in the order MTK,
                                                ' B.Indonesia, B.English, IPA, IPS. For example,
                                                ' txt_mtk holding "" or "0.0" gets past this test,
                                                ' while "0" stops the save with the MTK warning.
                                                If txt_mtk.Text <> "0" Then
                                                    If txt_bi.Text <> "0" Then
                                                        If txt_en.Text <> "0" Then
                                                            If txt_ipa.Text <> "0" Then
                                                                If txt_ips.Text <> "0" Then
                                                                    ' The father's name, father's address, mother's name
                                                                    ' and mother's address are required in that order.
                                                                    ' The religion, job and education fields of both
                                                                    ' parents are not checked.
                                                                    If txt_ayah.Text <> "" Then
                                                                        ' The father's address is looked at only once his
                                                                        ' name is present. If both are empty, only the name
                                                                        ' message appears.
                                                                        If txt_alm_ayah.Text <> "" Then
                                                                            If txt_ibu.Text <> "" Then
                                                                                ' Passing this check ends the shared validation.
                                                                                ' Apart from the guardian checks just below,
                                                                                ' everything in this branch builds the stored values
                                                                                ' and writes the rows.
                                                                                If txt_alm_ibu.Text <> "" Then
                                                                                    ' Guardian name and address are required only when
                                                                                    ' opt_wali_ganti is checked. In every other case the
                                                                                    ' guardian fields are stored as typed.
                                                                                    If opt_wali_ganti.Checked = True Then
                                                                                        ' With opt_wali_ganti checked, an empty guardian
                                                                                        ' name stops the save first, and then an empty
                                                                                        ' guardian address.
                                                                                        If txt_wali.Text <> "" Then
                                                                                            ' This is reached when the guardian name is present
                                                                                            ' but the address box is empty.
                                                                                            If txt_alm_wali.Text = "" Then
                                                                                                MessageBox.Show("Harap Mengisi Alamat Wali !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                                                                                txt_alm_wali.Focus()
                                                                                                ' Exit Sub keeps the save from reaching the photo
                                                                                                ' encoding and the inserts.
                                                                                                Exit Sub
                                                                                            End If
                                                                                        Else
                                                                                            ' If both guardian fields are empty, this name
                                                                                            ' message is the only one shown.
                                                                                            MessageBox.Show("Harap Mengisi Nama Wali !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                                                                            txt_wali.Focus()
                                                                                            Exit Sub
                                                                                        End If
                                                                                    End If
                                                                                    ' The stream collects the photo encoded in the
                                                                                    ' image's RawFormat, so an image loaded from a JPEG
                                                                                    ' file is written as JPEG bytes. The array taken
                                                                                    ' from it becomes @gambar.
                                                                                    Dim ms As New MemoryStream
                                                                                    Dim buffer() As Byte

                                                                                    Try
                                                                                        ' When BoxFoto has no image, or the image cannot be
                                                                                        ' written in its RawFormat, the exception is caught
                                                                                        ' and buffer is Nothing. The student is still
                                                                                        ' inserted with that value for @gambar.
                                                                                        BoxFoto.Image.Save(ms, BoxFoto.Image.RawFormat)
                                                                                        buffer = ms.ToArray
                                                                                    Catch ex As Exception
                                                                                        buffer = Nothing
                                                                                    End Try
                                                                                    ' buffer is a copy of the bytes written, without the
                                                                                    ' stream's unused capacity, and stays usable after
                                                                                    ' Close.
                                                                                    ms.Close()
                                                                                    ' Each of these strings is set by an If/Else below
                                                                                    ' that covers both outcomes. Each therefore holds
                                                                                    ' one fixed text by the time the inserts read it.
                                                                                    Dim Daftar, Jenis, Wali, Penerimaan, IjazahData, KKdata, SKHUNdata, daftardata, Foto As String
                                                                                    ' The checks above guarantee that one of the two
                                                                                    ' registration options is checked, so testing
                                                                                    ' OptSiswaBaru alone is enough.
                                                                                    If OptSiswaBaru.Checked = True Then
                                                                                        ' "Siswa baru" is stored in jenis_daftar with a
                                                                                        ' lower-case b, and "Siswa Pindahan" with a capital
                                                                                        ' P. Anything matching on this column needs these
                                                                                        ' exact spellings.
                                                                                        Daftar = "Siswa baru"
                                                                                    Else
                                                                                        Daftar = "Siswa Pindahan"
                                                                                    End If
                                                                                    Jenis = "Jenis Kelamin"
                                                                                    ' The gender check above guarantees that one of the
                                                                                    ' two options is checked before this point.
                                                                                    If OptPria.Checked = True Then
                                                                                        ' Gender is stored as the text "Laki-laki" or
                                                                                        ' "Perempuan" in jenis_kelamin, not as a code or a
                                                                                        ' flag.
                                                                                        Jenis = "Laki-laki"
                                                                                    Else
                                                                                        Jenis = "Perempuan"
                                                                                    End If
                                                                                    ' Every state other than opt_wali_orangtua checked
                                                                                    ' is stored as "Wali Angkat", including the case
                                                                                    ' where neither option is checked.
                                                                                    If opt_wali_orangtua.Checked = True Then
                                                                                        ' The guardian status text goes to setatus_wali in
                                                                                        ' the wali row.
                                                                                        Wali = "Wali Kandung"
                                                                                    Else
                                                                                        Wali = "Wali Angkat"
                                                                                    End If
                                                                                    ' The options are tested in this order, so only the
                                                                                    ' first checked one counts. With none checked the
                                                                                    ' status is "Belum di Putuskan".
                                                                                    If OptTerimaSiswa.Checked = True Then
                                                                                        ' penerimaan stores one of four fixed texts. "Di
                                                                                        ' Terima", "Di Tolak" and "Di Terima Bersyarat" come
                                                                                        ' from the options, and "Belum di Putuskan" is the
                                                                                        ' fallback.
                                                                                        Penerimaan = "Di Terima"
                                                                                    ElseIf OptTolakSiswa.Checked = True Then
                                                                                        Penerimaan = "Di Tolak"
                                                                                    ElseIf OptTerimaBersyarat.Checked = True Then
                                                                                        Penerimaan = "Di Terima Bersyarat"
                                                                                    Else
                                                                                        Penerimaan = "Belum di Putuskan"
                                                                                    End If
                                                                                    ' Checklist states are stored as fixed texts rather
                                                                                    ' than flags. Anything reading the syarat table must
                                                                                    ' match these exact spellings, "Telah di kumpulkan"
                                                                                    ' and "Belum di kumpulkan".
                                                                                    If CheckCopyIjazah.Checked = True Then
                                                                                        ' The diploma copy state goes to FotoCopyIjazah in
                                                                                        ' the syarat row.
                                                                                        IjazahData = "Telah di kumpulkan"
                                                                                    Else
                                                                                        IjazahData = "Belum di kumpulkan"
                                                                                    End If
                                                                                    If CheckCopyKK.Checked = True Then
                                                                                        ' The family card copy state goes to FotoCopyKK in
                                                                                        ' the syarat row.
                                                                                        KKdata = "Telah di kumpulkan"
                                                                                    Else
                                                                                        KKdata = "Belum di kumpulkan"
                                                                                    End If
                                                                                    If CheckSKHUN.Checked = True Then
                                                                                        ' The SKHUN copy state goes to FotoCopySKHUN in the
                                                                                        ' syarat row.
                                                                                        SKHUNdata = "Telah di kumpulkan"
                                                                                    Else
                                                                                        SKHUNdata = "Belum di kumpulkan"
                                                                                    End If
                                                                                    ' The registration fee uses its own pair of texts,
                                                                                    ' "Telah di bayar" and "Belum di bayar".
                                                                                    If CheckRegistrasi.Checked = True Then
                                                                                        ' The fee state goes to BiayaDaftar in the syarat
                                                                                        ' row.
                                                                                        daftardata = "Telah di bayar"
                                                                                    Else
                                                                                        daftardata = "Belum di bayar"
                                                                                    End If
                                                                                    ' The photo checklist state is separate from the
                                                                                    ' image in BoxFoto. This text goes to FotoSiswa in
                                                                                    ' syarat, while the image bytes go to gambar in
                                                                                    ' siswa.
                                                                                    If CheckFoto.Checked = True Then
                                                                                        Foto = "Telah di kumpulkan"
                                                                                    Else
                                                                                        Foto = "Belum di kumpulkan"
                                                                                    End If
                                                                                    ' test receives "Tanpa Test" or "Test" and is stored
                                                                                    ' in the siswa row's test column.
                                                                                    Dim test As String
                                                                                    ' The entrance test is skipped only when the average
                                                                                    ' is at or above My.Settings.UNNonSeleksi, and equal
                                                                                    ' counts as passing. With a threshold of 7.5, an
                                                                                    ' average of 7.5 or 8.0 gives "Tanpa Test" and 7.4
                                                                                    ' gives "Test". CDbl reads the text with the current
                                                                                    ' Windows culture, so whether "7,5" or "7.5" is
                                                                                    ' understood depends on the regional setting.
                                                                                    If CDbl(txt_rata2.Text) >= My.Settings.UNNonSeleksi Then
                                                                                        test = "Tanpa Test"
                                                                                    Else
                                                                                        test = "Test"
                                                                                    End If
                                                                                    ' No transaction wraps the inserts into siswa,
                                                                                    ' nilai, wali and syarat. A failed siswa or syarat
                                                                                    ' insert shows its message and ends the save; a
                                                                                    ' failed nilai or wali insert shows its message and
                                                                                    ' the next insert still runs. Rows already written
                                                                                    ' stay in the database.
                                                                                    Try
                                                                                        ' Columns and values are matched by position, not by
                                                                                        ' name, so @SetatusPenerimaan fills the penerimaan
                                                                                        ' column. A new column needs its placeholder at the
                                                                                        ' same position in the values list.
                                                                                        MySQL.StrSQL = "insert into siswa (kode_daftar, nis, nama, alamat	, jenis_kelamin, tgl_lahir, tgl_daftar"
                                                                                        ' Nineteen columns are listed here and on the line
                                                                                        ' before. The values list below has nineteen
                                                                                        ' placeholders in the same order.
                                                                                        MySQL.StrSQL += ", asal_SMP, asal_SMA, gambar, jenis_daftar, kelas_asal, alamat_asal_SMA,  jurusan , penerimaan, syarat_penerimaan, tahun_ajaran, test, alamat_asal_SMP) "
                                                                                        ' Each placeholder is filled by name by the
                                                                                        ' AddWithValue calls below, so the order of those
                                                                                        ' calls does not have to follow this list.
                                                                                        MySQL.StrSQL += "values (@kode_daftar, @nis, @nama, @alamat, @jenis_kelamin, @tgl_lahir, @tgl_daftar"
                                                                                        MySQL.StrSQL += ", @asal_SMP, @asal_SMA, @gambar, @jenis_daftar"
                                                                                        MySQL.StrSQL += ", @kelas_asal, @alamat_asal_SMA, @jurusan, @SetatusPenerimaan, @syarat_penerimaan"
                                                                                        ' The statement ends at this closing parenthesis
                                                                                        ' with no semicolon and is run as a single insert.
                                                                                        MySQL.StrSQL += ",@tahun_ajaran, @test, @alamat_asal_SMP)"
                                                                                        ' MySQL.MySqlCmd is one command object used by every
                                                                                        ' insert in this handler. Each insert sets its
                                                                                        ' CommandText and adds its own parameters before
                                                                                        ' running.
                                                                                        With MySQL.MySqlCmd
                                                                                            .CommandText = MySQL.StrSQL
                                                                                            .Connection = MySQL.MySqlConn
                                                                                            ' txtKodePendaftaran supplies kode_daftar here and
                                                                                            ' also for the nilai, wali, syarat and prestasi
                                                                                            ' rows, which ties all of them to this student.
                                                                                            .Parameters.AddWithValue("@kode_daftar", txtKodePendaftaran.Text)
                                                                                            ' The ID number is sent as text exactly as typed.
                                                                                            ' The keypress filter on txtNoInduk limits typing to
                                                                                            ' digits, dots and Backspace.
                                                                                            .Parameters.AddWithValue("@nis", txtNoInduk.Text)
                                                                                            .Parameters.AddWithValue("@nama", txtNamaSiswa.Text)
                                                                                            .Parameters.AddWithValue("@alamat", txtAlamatSiswa.Text)
                                                                                            .Parameters.AddWithValue("@jenis_kelamin", Jenis)
                                                                                            ' In a .NET custom format, "/" is the culture's date
                                                                                            ' separator. MySQL accepts any punctuation between
                                                                                            ' date parts, so the string still parses as a date.
                                                                                            ' Only the date part is sent, with no time.
                                                                                            .Parameters.AddWithValue("@tgl_lahir", DateTglLahir.Value.Date.ToString("yyyy/MM/dd"))
                                                                                            ' The registration date is the local clock's date at
                                                                                            ' the moment of saving, not a value taken from the
                                                                                            ' form.
                                                                                            .Parameters.AddWithValue("@tgl_daftar", Now.ToString("yyyy/MM/dd"))
                                                                                            ' The SMP name goes in as typed. Its presence was
                                                                                            ' checked above, but its form was not.
                                                                                            .Parameters.AddWithValue("@asal_SMP", txtAsalSekolah.Text)
                                                                                            .Parameters.AddWithValue("@asal_SMA", txtAsalSMAPindahan.Text)
                                                                                            .Parameters.AddWithValue("@gambar", buffer)
                                                                                            .Parameters.AddWithValue("@jenis_daftar", Daftar)
                                                                                            .Parameters.AddWithValue("@kelas_asal", ComboKelas.Text)
                                                                                            .Parameters.AddWithValue("@alamat_asal_SMA", txtAlamatAsalPindahan.Text)
                                                                                            .Parameters.AddWithValue("@jurusan", ComboJurusan.Text)
                                                                                            .Parameters.AddWithValue("@SetatusPenerimaan", Penerimaan)
                                                                                            ' TxtSyaratDiterima holds the acceptance conditions
                                                                                            ' as free text. It is stored as typed, whichever
                                                                                            ' acceptance option is chosen.
                                                                                            .Parameters.AddWithValue("@syarat_penerimaan", TxtSyaratDiterima.Text)
                                                                                            ' The school year comes from My.Settings.Tahun, so
                                                                                            ' every registration saved here gets the same year
                                                                                            ' until the setting changes.
                                                                                            .Parameters.AddWithValue("@tahun_ajaran", My.Settings.Tahun)
                                                                                            ' @test carries the "Tanpa Test" or "Test" text from
                                                                                            ' the threshold comparison above.
                                                                                            .Parameters.AddWithValue("@test", test)
                                                                                            .Parameters.AddWithValue("@alamat_asal_SMP", txtAlamatSMP.Text)
                                                                                            ' If the server rejects this insert, ExecuteNonQuery
                                                                                            ' throws. The Catch below then reports it and ends
                                                                                            ' the save before the other tables are touched.
                                                                                            .ExecuteNonQuery()
                                                                                            ' The same MySQL.MySqlCmd is reused for every insert
                                                                                            ' in this handler, so its parameters must be cleared
                                                                                            ' after each run. Otherwise the next AddWithValue
                                                                                            ' for @kode_daftar would add a second parameter with
                                                                                            ' the same name.
                                                                                            .Parameters.Clear()
                                                                                            .Dispose()
                                                                                        End With
                                                                                    Catch ex As Exception
                                                                                        ' The message prefix names the siswa table, so the
                                                                                        ' user can tell which of the inserts failed.
                                                                                        MessageBox.Show("Gagal simpan ke tabel siswa : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                                                        MySQL.MySqlCmd.Dispose()
                                                                                        ' Clearing here as well keeps the failed insert's
                                                                                        ' parameters from being carried into the nilai
                                                                                        ' insert.
                                                                                        MySQL.MySqlCmd.Parameters.Clear()
                                                                                        ' Without the student row nothing else is written.
                                                                                        Exit Sub
                                                                                    End Try
                                                                                    Try
                                                                                        ' The nilai row has nine columns and nine
                                                                                        ' placeholders. The five subject scores and the
                                                                                        ' national-exam average come straight from their
                                                                                        ' text boxes.
                                                                                        MySQL.StrSQL = "insert into nilai (kode_daftar ,mtk, ipa, ips, b_eng, b_ind, avg_un, avg_seleksi, nilai_total) "
                                                                                        MySQL.StrSQL += "values (@kode_daftar, @mtk, @ipa, @ips"
                                                                                        MySQL.StrSQL += ", @b_eng, @b_ind, @avg_un, @avg_seleksi, @nilai_total)"
                                                                                        ' CommandText is replaced here. The siswa parameters
                                                                                        ' are gone at this point because both the success
                                                                                        ' and the failure paths above cleared them.
                                                                                        MySQL.MySqlCmd.CommandText = MySQL.StrSQL
                                                                                        ' This is the last place before the wali and syarat
                                                                                        ' inserts where Connection is assigned.
                                                                                        MySQL.MySqlCmd.Connection = MySQL.MySqlConn
                                                                                        ' kode_daftar repeats the student row's value, so
                                                                                        ' the grades belong to that student.
                                                                                        MySQL.MySqlCmd.Parameters.AddWithValue("@kode_daftar", txtKodePendaftaran.Text)
                                                                                        MySQL.MySqlCmd.Parameters.AddWithValue("@mtk", txt_mtk.Text)
                                                                                        MySQL.MySqlCmd.Parameters.AddWithValue("@ipa", txt_ipa.Text)
                                                                                        MySQL.MySqlCmd.Parameters.AddWithValue("@ips", txt_ips.Text)
                                                                                        MySQL.MySqlCmd.Parameters.AddWithValue("@b_eng", txt_en.Text)
                                                                                        MySQL.MySqlCmd.Parameters.AddWithValue("@b_ind", txt_bi.Text)
                                                                                        ' @avg_un gets the same text that passed the numeric
                                                                                        ' check and the threshold comparison. The stored
                                                                                        ' average and the test decision therefore agree.
                                                                                        MySQL.MySqlCmd.Parameters.AddWithValue("@avg_un", txt_rata2.Text)
                                                                                        ' The selection average and the total are taken from
                                                                                        ' their boxes as text and are not checked here.
                                                                                        ' Empty values reach the nilai insert as they are.
                                                                                        MySQL.MySqlCmd.Parameters.AddWithValue("@avg_seleksi", TxtNilaiSeleksi.Text)
                                                                                        ' @nilai_total comes from txtTotalNilai. This
                                                                                        ' handler does not compute it from the subject
                                                                                        ' scores.
                                                                                        MySQL.MySqlCmd.Parameters.AddWithValue("@nilai_total", txtTotalNilai.Text)
                                                                                        ' A failure here is reported and control moves on to
                                                                                        ' the wali insert. The student row already written
                                                                                        ' stays.
                                                                                        MySQL.MySqlCmd.ExecuteNonQuery()
                                                                                        ' Clearing after success leaves the command with no
                                                                                        ' parameters, ready for the wali insert.
                                                                                        MySQL.MySqlCmd.Parameters.Clear()

                                                                                    Catch ex As Exception
                                                                                        MySQL.MySqlCmd.Dispose()
                                                                                        MySQL.MySqlCmd.Parameters.Clear()
                                                                                        ' No Exit Sub follows this message, so the save
                                                                                        ' continues with the wali row.
                                                                                        MessageBox.Show("Gagal simpan ke tabel nilai : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                                                    End Try
                                                                                    ' Father, mother and guardian are stored together in
                                                                                    ' one wali row keyed by the same kode_daftar as the
                                                                                    ' student row.
                                                                                    Try
                                                                                        ' There are twenty-three columns: six for the father
                                                                                        ' including kode_daftar, five for the mother, three
                                                                                        ' about the child, and nine for the guardian and the
                                                                                        ' incomes. The values list below has twenty-three
                                                                                        ' placeholders in the same order.
                                                                                        MySQL.StrSQL = "insert into wali (kode_daftar, nama_ayah, alamat_ayah, agama_ayah, pekerjaan_ayah, pendidikan_ayah"
                                                                                        MySQL.StrSQL += ", nama_ibu, alamat_ibu, agama_ibu, pekerjaan_ibu, pendidikan_ibu, anak_ke, jml_saudara, setatus_anak"
                                                                                        MySQL.StrSQL += ", setatus_wali, nama_wali, alamat_wali, pekerjaan_wali, agama_wali, pendidikan_wali, hubungan_wali, penghasilan_ortu, penghasilan_wali)"
                                                                                        MySQL.StrSQL += " values (@kode_daftar, @nama_ayah, @alamat_ayah,@agama_ayah"
                                                                                        MySQL.StrSQL += ",@pekerjaan_ayah, @pendidikan_ayah, @nama_ibu, @alamat_ibu"
                                                                                        MySQL.StrSQL += ", @agama_ibu, @pekerjaan_ibu, @pendidikan_ibu, @anak_ke"
                                                                                        MySQL.StrSQL += ", @jml_saudara, @setatus_anak, @setatus_wali, @nama_wali, @alamat_wali"
                                                                                        MySQL.StrSQL += ", @pekerjaan_wali, @agama_wali, @pendidikan_wali"
                                                                                        MySQL.StrSQL += ", @hubungan_wali,@penghasilan_ortu, @penghasilan_wali)"
                                                                                        ' Only CommandText is set for this insert.
                                                                                        ' Connection keeps the value assigned for the nilai
                                                                                        ' insert.
                                                                                        With MySQL.MySqlCmd
                                                                                            .CommandText = MySQL.StrSQL
                                                                                            .Parameters.AddWithValue("@kode_daftar", txtKodePendaftaran.Text)
                                                                                            .Parameters.AddWithValue("@nama_ayah", txt_ayah.Text)
                                                                                            .Parameters.AddWithValue("@alamat_ayah", txt_alm_ayah.Text)
                                                                                            ' The religion combos reach the database as their
                                                                                            ' Text. Their keypress filters block digits only, so
                                                                                            ' any other typed text is stored.
                                                                                            .Parameters.AddWithValue("@agama_ayah", Combo_agama_ayah.Text)
                                                                                            .Parameters.AddWithValue("@pekerjaan_ayah", txt_kerja_ayah.Text)
                                                                                            .Parameters.AddWithValue("@pendidikan_ayah", Combo_pendidikan_ayah.Text)
                                                                                            .Parameters.AddWithValue("@nama_ibu", txt_ibu.Text)
                                                                                            .Parameters.AddWithValue("@alamat_ibu", txt_alm_ibu.Text)
                                                                                            .Parameters.AddWithValue("@agama_ibu", Combo_agama_ibu.Text)
                                                                                            .Parameters.AddWithValue("@pekerjaan_ibu", txt_kerja_ibu.Text)
                                                                                            .Parameters.AddWithValue("@pendidikan_ibu", Combo_pendidikan_ibu.Text)
                                                                                            ' Child order and sibling count are passed as raw
                                                                                            ' text. They are not checked or converted here.
                                                                                            .Parameters.AddWithValue("@anak_ke", txt_anak_ke.Text)
                                                                                            .Parameters.AddWithValue("@jml_saudara", txt_saudara.Text)
                                                                                            ' Combo_anak supplies the child's status as its
                                                                                            ' Text, unchecked.
                                                                                            .Parameters.AddWithValue("@setatus_anak", Combo_anak.Text)
                                                                                            .Parameters.AddWithValue("@setatus_wali", Wali)
                                                                                            .Parameters.AddWithValue("@nama_wali", txt_wali.Text)
                                                                                            .Parameters.AddWithValue("@alamat_wali", txt_alm_wali.Text)
                                                                                            ' txt_kerja_wali, like the other parent and guardian
                                                                                            ' name and job boxes, has a keypress filter that
                                                                                            ' blocks digits, so job texts are stored without
                                                                                            ' digits typed in.
                                                                                            .Parameters.AddWithValue("@pekerjaan_wali", txt_kerja_wali.Text)
                                                                                            .Parameters.AddWithValue("@agama_wali", Combo_Agama_wali.Text)
                                                                                            .Parameters.AddWithValue("@pendidikan_wali", Combo_pendidikan_wali.Text)
                                                                                            ' Combo_hubwali holds the guardian's relationship
                                                                                            ' text and is not checked before storing.
                                                                                            .Parameters.AddWithValue("@hubungan_wali", Combo_hubwali.Text)
                                                                                            ' The parents' income comes from
                                                                                            ' txtTotalPenghasilanOrtu. The guardian's income on
                                                                                            ' the next line comes from txtPenghasilanWali, where
                                                                                            ' typing is limited to digits and Backspace.
                                                                                            .Parameters.AddWithValue("@penghasilan_ortu", txtTotalPenghasilanOrtu.Text)
                                                                                            .Parameters.AddWithValue("@penghasilan_wali", txtPenghasilanWali.Text)
                                                                                            ' A failure here is reported and the save still goes
                                                                                            ' on to the syarat insert.
                                                                                            .ExecuteNonQuery()
                                                                                            .Parameters.Clear()
                                                                                            .Dispose()
                                                                                        End With
                                                                                    Catch ex As Exception
                                                                                        MySQL.MySqlCmd.Dispose()
                                                                                        MySQL.MySqlCmd.Parameters.Clear()
                                                                                        ' No Exit Sub follows, so the syarat row is still
                                                                                        ' written after a failed wali insert.
                                                                                        MessageBox.Show("Gagal simpan ke tabel wali : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                                                    End Try
                                                                                    'procedur simpan syarat'
                                                                                    Try
                                                                                        ' There are six columns, in the order
                                                                                        ' FotoCopyIjazah, FotoSiswa, BiayaDaftar,
                                                                                        ' FotoCopySKHUN, kode_daftar, FotoCopyKK. They are
                                                                                        ' matched by position with the six placeholders on
                                                                                        ' the next line.
                                                                                        MySQL.StrSQL = "insert into syarat(FotoCopyIjazah, FotoSiswa, BiayaDaftar, FotoCopySKHUN, kode_daftar, FotoCopyKK)"
                                                                                        ' MySQL accepts VALUE as a synonym of VALUES. No
                                                                                        ' space is needed before it because the previous
                                                                                        ' part ends with ")".
                                                                                        MySQL.StrSQL += "value (@FotoCopyIjazah, @FotoSiswa, @BiayaDaftar, @FotoCopySKHUN, @kode_daftar, @FotoCopyKK)"
                                                                                        MySQL.MySqlCmd.CommandText = MySQL.StrSQL
                                                                                        ' The parameters are added in the same order as the
                                                                                        ' placeholders, although they are matched by name.
                                                                                        MySQL.MySqlCmd.Parameters.AddWithValue("@FotoCopyIjazah", IjazahData)
                                                                                        MySQL.MySqlCmd.Parameters.AddWithValue("@FotoSiswa", Foto)
                                                                                        MySQL.MySqlCmd.Parameters.AddWithValue("@BiayaDaftar", daftardata)
                                                                                        MySQL.MySqlCmd.Parameters.AddWithValue("@FotoCopySKHUN", SKHUNdata)
                                                                                        MySQL.MySqlCmd.Parameters.AddWithValue("@kode_daftar", txtKodePendaftaran.Text)
                                                                                        MySQL.MySqlCmd.Parameters.AddWithValue("@FotoCopyKK", KKdata)
                                                                                        ' This is the last of the four table inserts. Only
                                                                                        ' when it succeeds do the success message,
                                                                                        ' IsiTabelSiswa, the achievement inserts and KodeOto
                                                                                        ' run.
                                                                                        MySQL.MySqlCmd.ExecuteNonQuery()
                                                                                        MySQL.MySqlCmd.Parameters.Clear()
                                                                                        MySQL.MySqlCmd.Dispose()
                                                                                    Catch ex As Exception
                                                                                        ' Exit Sub here skips the success message,
                                                                                        ' IsiTabelSiswa, the achievement inserts and
                                                                                        ' KodeOto. txtKodePendaftaran is not changed by this
                                                                                        ' handler on this path.
                                                                                        MySQL.MySqlCmd.Parameters.Clear()
                                                                                        MessageBox.Show("Gagal simpan ke tabel syarat : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                                                        Exit Sub
                                                                                    End Try
                                                                                    ' This message appears once the syarat insert has
                                                                                    ' run, even if the nilai or wali insert reported a
                                                                                    ' failure through its own message.
                                                                                    MessageBox.Show("Data siswa " & txtNamaSiswa.Text & " tersimpan !", "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                                                                    ' IsiTabelSiswa runs before the achievement rows are
                                                                                    ' written, whatever the outcome of the nilai and
                                                                                    ' wali inserts.
                                                                                    Call IsiTabelSiswa()
                                                                                    ' An empty achievements list writes nothing and does
                                                                                    ' not call IsiPrestasi.
                                                                                    If TabelPrestasi.Items.Count > 0 Then
                                                                                        ' intItemCount starts at 0, so the first pass reads
                                                                                        ' Items(0).
                                                                                        Dim intItemCount As Integer = 0
                                                                                        ' x only counts the passes, and intItemCount is the
                                                                                        ' zero-based row index. Each row needs at least four
                                                                                        ' columns, because SubItems(1) to SubItems(3) are
                                                                                        ' read.
                                                                                        Try
                                                                                            ' Example: with three rows, x runs 1, 2, 3 while
                                                                                            ' intItemCount reads rows 0, 1, 2, then the loop
                                                                                            ' ends.
                                                                                            For x As Integer = 1 To TabelPrestasi.Items.Count
                                                                                                With MySQL.MySqlCmd
                                                                                                    ' The statement text is rebuilt identically on each
                                                                                                    ' pass. Only the parameter values change between
                                                                                                    ' rows.
                                                                                                    .CommandText = "Insert into prestasi (kode_prestasi, kode_daftar, Nama_prestasi, Tingkat, Tahun) Values "
                                                                                                    .CommandText += "(@kode_prestasi, @kode_daftar"
                                                                                                    .CommandText += ", @Nama_prestasi"
                                                                                                    .CommandText += ", @Tingkat"
                                                                                                    .CommandText += ", @Tahun) ;"
                                                                                                    ' The achievement code is the row's Text, which
                                                                                                    ' CmdSimpanPrestasi_Click filled from TxtKdPrestasi
                                                                                                    ' when the row was added.
                                                                                                    .Parameters.AddWithValue("@kode_prestasi", TabelPrestasi.Items(intItemCount).Text)
                                                                                                    ' Every achievement row gets the same kode_daftar as
                                                                                                    ' the student just saved.
                                                                                                    .Parameters.AddWithValue("@kode_daftar", txtKodePendaftaran.Text)
                                                                                                    .Parameters.AddWithValue("@Nama_prestasi", TabelPrestasi.Items(intItemCount).SubItems(1).Text)
                                                                                                    .Parameters.AddWithValue("@Tingkat", TabelPrestasi.Items(intItemCount).SubItems(2).Text)
                                                                                                    ' The year is the text typed into TxtTahunPrestasi.
                                                                                                    ' Its keypress filter allows only digits there, and
                                                                                                    ' its TextChanged check clears any value above the
                                                                                                    ' current year.
                                                                                                    .Parameters.AddWithValue("@Tahun", TabelPrestasi.Items(intItemCount).SubItems(3).Text)
                                                                                                    ' Connection is assigned on every pass before the
                                                                                                    ' insert runs.
                                                                                                    .Connection = MySQL.MySqlConn
                                                                                                    .ExecuteNonQuery()
                                                                                                    ' Clearing inside the loop lets the next pass add
                                                                                                    ' @kode_prestasi and the others again without
                                                                                                    ' duplicate names.
                                                                                                    .Parameters.Clear()
                                                                                                End With
                                                                                                ' The counter moves on only after a successful
                                                                                                ' insert. A failure jumps out of the loop to the
                                                                                                ' Catch.
                                                                                                intItemCount += 1
                                                                                            Next
                                                                                        Catch ex As Exception
                                                                                            ' One Try wraps the whole loop, so a failure on one
                                                                                            ' row ends it. Example: if the second of three rows
                                                                                            ' fails, the first stays stored and the third is
                                                                                            ' never tried.
                                                                                            MySQL.MySqlCmd.Parameters.Clear()
                                                                                            MessageBox.Show("Gagal simpan ke tabel prestasi : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                                                        End Try
                                                                                        ' IsiPrestasi runs whether or not any achievement
                                                                                        ' insert failed.
                                                                                        Call IsiPrestasi()
                                                                                    End If
                                                                                    ' The next code is made only after the achievements
                                                                                    ' above are stored under this student's code.
                                                                                    Call KodeOto()
                                                                                Else
                                                                                    ' This is reached when the mother's name is present
                                                                                    ' but her address box is empty.
                                                                                    MessageBox.Show("Harap Mengisi Alamat Ibu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                                                    txt_alm_ibu.Focus()
                                                                                End If
                                                                            Else
                                                                                ' The mother's name is checked before her address.
                                                                                ' If both are empty, only this message appears.
                                                                                MessageBox.Show("Harap Nama Ibu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                                                txt_ibu.Focus()
                                                                            End If
                                                                        Else
                                                                            ' This is reached when the father's name is present
                                                                            ' but his address is empty. Focus moves without
                                                                            ' switching the tab page.
                                                                            MessageBox.Show("Harap Mengisi Alamat Ayah !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                                            txt_alm_ayah.Focus()
                                                                        End If
                                                                    Else
                                                                        MessageBox.Show("Harap Mengisi Nama Ayah !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                                        ' Only this message and the grades message switch
                                                                        ' TabMenu to the page holding the field. The other
                                                                        ' Focus calls leave the current tab page as it is.
                                                                        TabMenu.ActiveTabPage = TabOrangTua
                                                                        txt_ayah.Focus()
                                                                    End If
                                                                Else
                                                                    MessageBox.Show("Harap Mengisi Nilai IPS !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                                    txt_ips.Focus()
                                                                End If
                                                            Else
                                                                MessageBox.Show("Harap Mengisi Nilai IPA !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                                txt_ipa.Focus()
                                                            End If
                                                        Else
                                                            MessageBox.Show("Harap Mengisi Nilai B.English !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                            txt_en.Focus()
                                                        End If
                                                    Else
                                                        MessageBox.Show("Harap Mengisi Nilai B.Indonesia !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                        txt_bi.Focus()
                                                    End If
                                                Else
                                                    ' This is reached only when txt_mtk holds exactly
                                                    ' "0".
                                                    MessageBox.Show("Harap Mengisi Nilai MTK !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                    txt_mtk.Focus()
                                                End If
                                            Else
                                                ' This is reached when the average is empty, "0" or
                                                ' not numeric. For example, "7.5a" fails IsNumeric
                                                ' and lands here.
                                                MessageBox.Show("Harap melengkapi data nilai calon siswa !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                ' The grade page is shown first so that focus lands
                                                ' on a visible box.
                                                Me.TabMenu.ActiveTabPage = TabNilaiSiswa
                                                ' Focus goes to the MTK box even when the average
                                                ' box is the one at fault.
                                                txt_mtk.Focus()
                                            End If
                                        End If
                                    End If
                                Else
                                    ' An empty major stops the save here, before gender and
                                    ' registration type are checked.
                                    MessageBox.Show("Harap Memilih Jurusan !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                    ComboJurusan.Focus()
                                End If
                            Else
                                ' An empty SMP name stops the save here, before the major is
                                ' looked at.
                                MessageBox.Show("Harap Mengisi Asal SMP Siswa !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                txtAsalSekolah.Focus()
                            End If
                        Else
                            ' An empty student address stops the save here, after the birth date
                            ' has already passed.
                            MessageBox.Show("Harap Mengisi Alamat Siswa !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            txtAlamatSiswa.Focus()
                        End If
                    End If
                Else
                    MessageBox.Show("Harap Mengisi No Induk Siswa !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    txtNoInduk.Focus()
                End If
            Else
                MessageBox.Show("Harap Mengisi Nama Siswa !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtNamaSiswa.Focus()
            End If
        Else
            ' This is the first check in the handler. An empty ID number is reported here before
            ' any other field is looked at.
            MessageBox.Show("No Induk Siswa tidak boleh kosong !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtNoInduk.Focus()
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when the option is checked and when it is cleared. This handler
    ''' sets TabWali.Enabled to True in both cases.
    ''' </summary>
    Private Sub opt_wali_ganti_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt_wali_ganti.CheckedChanged
        ' After any change of this option, the guardian tab is enabled and its fields can be typed
        ' into. CmdSimpan_Click still requires the guardian name and address only while
        ' opt_wali_ganti is checked.
        TabWali.Enabled = True
    End Sub

End Class
