' Handles the registration form's student list and detail view: a search box fills tabel_siswa
' from the siswa table, and clicking a row copies its columns into the input fields, then loads
' that student from siswa, nilai, wali, Syarat and Prestasi in turn. Every query reuses the shared
' MySqlCmd, MySqlConn and MySqlDr, so each step clears parameters, runs, and closes its reader
' before the next one starts, since a MySQL connection serves one open reader at a time. Two
' timers slide the transfer-student panel open and shut, and the score boxes filter keys and cap
' values at 100.
Imports MySql.Data.MySqlClient
Imports System.IO

Partial Public Class Pendaftaran
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lets the user pick a photo for BoxFoto; any failure to read or decode the chosen file, such
    ''' as a non-image picked under the All files filter, lands in the catch, which warns and clears
    ''' the photo.
    ''' </summary>
    Private Sub CmdGambar_Click(sender As System.Object, e As System.EventArgs) Handles CmdGambar.Click
        Try
            Dim OFD As New OpenFileDialog
            OFD.Filter = "Image files (*.jpg)|*.jpg|All files (*.*)|*.*"

            If OFD.ShowDialog() = DialogResult.OK Then
                ' Read into memory, so the file is not held open while the photo is shown.
                BoxFoto.Image = Bitmap.FromStream(New MemoryStream(File.ReadAllBytes(OFD.FileName)))
            End If
        Catch ex As Exception
            MessageBox.Show("File yang anda pilih tidak sesuai ! Error : " & ex.Message & "", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
            BoxFoto.Image = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Choosing transfer registration starts the slide-in only after the user acknowledges the
    ''' prompt to fill the extra fields.
    ''' </summary>
    Private Sub OptSiswaPindahan_Click(sender As Object, e As EventArgs) Handles OptSiswaPindahan.Click
        If MessageBox.Show("Harap mengisi data tambahan di bawah ini !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
            TimerBukaPindahan.Start()
        End If
    End Sub

    ''' <summary>
    ''' Moves the transfer panel right 6 pixels per tick until its X reaches 510 or more; stopping
    ''' the closing timer first keeps the two animations from pulling against each other. Starting
    ''' at X 498, ticks move it to 504 and 510, and the next tick stops the timer.
    ''' </summary>
    Private Sub TimerBukaPindahan_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerBukaPindahan.Tick
        TimerTutupPindahan.Stop()
        If Panel_Pindahan.Location.X < 510 Then
            Panel_Pindahan.Location = New Point(Panel_Pindahan.Location.X + 6, Panel_Pindahan.Location.Y)
        Else
            TimerBukaPindahan.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Slides the panel back and blanks the transfer-only fields, so a student switched to new
    ''' registration does not keep an old school, class or address.
    ''' </summary>
    Private Sub OptSiswaBaru_Click(sender As Object, e As EventArgs) Handles OptSiswaBaru.Click
        TimerTutupPindahan.Start()
        txtAsalSMAPindahan.Text = ""
        ComboKelas.Text = ""
        txtAlamatAsalPindahan.Text = ""
    End Sub

    ''' <summary>
    ''' Moves the panel left 6 pixels per tick until its X is at or below Panel_Input's right edge
    ''' minus the panel's width, lining its right edge up with Panel_Input's. With Panel_Input at X
    ''' 10, width 500 and a 200-wide panel, it stops at X 310 or up to 5 pixels past it.
    ''' </summary>
    Private Sub TimerTutupPindahan_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTutupPindahan.Tick
        TimerBukaPindahan.Stop()
        If Panel_Pindahan.Location.X > Panel_Input.Location.X + Panel_Input.Width - Panel_Pindahan.Width Then
            Panel_Pindahan.Location = New Point(Panel_Pindahan.Location.X - 6, Panel_Pindahan.Location.Y)
        Else
            TimerTutupPindahan.Stop()
        End If
    End Sub
    ''' <summary>
    ''' Reloads TabelPrestasi with the achievements stored under the code in txtKodePendaftaran; the
    ''' list is cleared only after the query opens, so a failed query leaves the old rows. Each row
    ''' shows kode_prestasi first, then name, level and year.
    ''' </summary>
    Private Sub IsiPrestasi()
        Try
            With MySqlCmd
                .CommandText = "Select * from Prestasi Where Kode_Daftar = @kode ;"
                .Connection = MySqlConn
                .Parameters.Clear()
                .Parameters.AddWithValue("@kode", txtKodePendaftaran.Text)
            End With
            MySqlDr = MySqlCmd.ExecuteReader
            TabelPrestasi.Items.Clear()
            While MySqlDr.Read
                With TabelPrestasi.Items.Add(MySqlDr("kode_prestasi"))
                    .subitems.add(MySqlDr("Nama_prestasi"))
                    .subitems.add(MySqlDr("tingkat"))
                    .subitems.add(MySqlDr("tahun"))
                End With
            End While
            MySqlDr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MySqlDr.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Shows the clicked student for editing: Save is turned off and Update on, Delete follows
    ''' My.Settings.Admin, and five queries then fill the form, each keyed by values copied from the
    ''' row.
    ''' </summary>
    Private Sub tabel_siswa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabel_siswa.Click
        bersih()
        Aktif()
        CmdSimpan.Enabled = False
        CmdUpdate.Enabled = True
        Dim Foto As Byte()
        If My.Settings.Admin = True Then
            CmdHapus.Enabled = True
        Else
            CmdHapus.Enabled = False
        End If
        Try
            ' Sub-item indices follow the column order written by txt_cari_TextChanged: 0
            ' kode_daftar, 1 nis, 2 nama, 3 alamat, 4 jenis_kelamin, 5 jurusan, 6 tgl_lahir, 7
            ' asal_SMP. With no row selected, SelectedItems(0) throws and only the message
            ' appears; the later queries still run with whatever the fields hold.
            With tabel_siswa.SelectedItems(0)
                txtKodePendaftaran.Text = .SubItems(0).Text
                txtNoInduk.Text = .SubItems(1).Text
                txtNamaSiswa.Text = .SubItems(2).Text
                txtAlamatSiswa.Text = .SubItems(3).Text
                ComboJurusan.Text = .SubItems(5).Text
                ' The text is converted to a Date implicitly, so a string the current culture
                ' cannot parse throws and ends this block.
                DateTglLahir.Value = .SubItems(6).Text
                txtAsalSekolah.Text = .SubItems(7).Text
                ' Any value other than the exact text Laki-laki selects OptWanita.
                If .SubItems(4).Text = "Laki-laki" Then
                    OptPria.Checked = True
                Else
                    OptWanita.Checked = True
                End If
            End With
        Catch ex As Exception
            MessageBox.Show("Gagal memuat data : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

        Try
            ' This query is keyed by nis from txtNoInduk, while the later ones use the
            ' registration code.
            StrSQL = "select  asal_SMA, gambar, jenis_daftar, kelas_asal, alamat_asal_SMA, alamat_asal_SMP, penerimaan, syarat_penerimaan from siswa where nis = @nis"
            MySqlCmd.CommandText = StrSQL
            MySqlCmd.Connection = MySqlConn
            MySqlCmd.Parameters.Clear()
            MySqlCmd.Parameters.AddWithValue("@nis", txtNoInduk.Text)
            MySqlDr = MySqlCmd.ExecuteReader()
            If MySqlDr.Read = True Then
                CmdSimpan.Enabled = False
                txtAlamatSMP.Text = MySqlDr("alamat_asal_SMP")
                If MySqlDr("jenis_daftar") = "Siswa Pindahan" Then
                    ' A transfer student's panel is placed directly in its open position without
                    ' animating; other types put it at the closed position that TimerTutupPindahan
                    ' stops at.
                    Panel_Pindahan.Location = New Point(515, 115)
                    OptSiswaPindahan.Checked = True
                Else
                    Panel_Pindahan.Location = New Point(Panel_Input.Location.X + Panel_Input.Width - Panel_Pindahan.Width, Panel_Pindahan.Location.Y)
                    OptSiswaBaru.Checked = True
                End If
                ' Three stored outcomes map to their options and any other text selects
                ' OptBelumDiPutuskan; the condition text is loaded only for conditional
                ' acceptance.
                If MySqlDr("penerimaan") = "Di Terima" Then
                    OptTerimaSiswa.Checked = True
                ElseIf MySqlDr("penerimaan") = "Di Tolak" Then
                    OptTolakSiswa.Checked = True
                ElseIf MySqlDr("penerimaan") = "Di Terima Bersyarat" Then
                    OptTerimaBersyarat.Checked = True
                    TxtSyaratDiterima.Text = MySqlDr("syarat_penerimaan")
                Else
                    OptBelumDiPutuskan.Checked = True
                End If
                ComboKelas.Text = MySqlDr("kelas_asal")
                txtAsalSMAPindahan.Text = MySqlDr("asal_SMA")
                txtAlamatAsalPindahan.Text = MySqlDr("alamat_asal_SMA")
                Try
                    ' The picture column is read as a byte array and decoded, and the same Image
                    ' object is shown in both picture boxes. A missing or undecodable picture
                    ' clears both, while the fields set above stay filled.
                    Foto = MySqlDr("gambar")
                    BoxFoto.Image = Bitmap.FromStream(New MemoryStream(Foto))
                    FotoInfoSiswa.Image = BoxFoto.Image
                    MySqlCmd.Dispose()
                    MySqlDr.Close()

                Catch ex As Exception
                    BoxFoto.Image = Nothing
                    FotoInfoSiswa.Image = Nothing
                End Try
            End If
            ' Closed also when no row is found, before the queries below use the connection.
            MySqlDr.Close()
            MySqlCmd.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MySqlDr.Close()
        End Try

        With MySqlCmd
            .CommandText = "Select * from nilai where kode_daftar = @kode"
            .Connection = MySqlConn
            .Parameters.Clear()
            .Parameters.AddWithValue("@kode", txtKodePendaftaran.Text)
        End With
        Try
            MySqlDr = MySqlCmd.ExecuteReader()
            If MySqlDr.Read = True Then
                ' ToString turns a NULL score into empty text instead of throwing, so partly
                ' filled score rows still load.
                txt_mtk.Text = MySqlDr("mtk").ToString
                txt_bi.Text = MySqlDr("b_ind").ToString
                txt_en.Text = MySqlDr("b_eng").ToString
                txt_ipa.Text = MySqlDr("ipa").ToString
                txt_ips.Text = MySqlDr("ips").ToString
                TxtNilaiSeleksi.Text = MySqlDr("avg_seleksi").ToString
                txt_rata2.Text = MySqlDr("avg_un").ToString
            End If
            MySqlDr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MySqlDr.Close()
        End Try

        With MySqlCmd
            .CommandText = "Select * from wali Where kode_daftar = @kode"
            .Connection = MySqlConn
            .Parameters.Clear()
            .Parameters.AddWithValue("@kode", txtKodePendaftaran.Text)
        End With
        Try
            MySqlDr = MySqlCmd.ExecuteReader()
            If MySqlDr.Read = True Then
                ' These fields are assigned without ToString. A NULL column throws here, the
                ' remaining guardian fields are skipped, and the catch shows the message and
                ' closes the reader.
                txt_ayah.Text = MySqlDr("nama_ayah")
                txt_alm_ayah.Text = MySqlDr("alamat_ayah")
                txt_kerja_ayah.Text = MySqlDr("pekerjaan_ayah")
                Combo_agama_ayah.Text = MySqlDr("agama_ayah")
                Combo_pendidikan_ayah.Text = MySqlDr("pendidikan_ayah")
                txtTotalPenghasilanOrtu.Text = MySqlDr("penghasilan_ortu")

                txt_ibu.Text = MySqlDr("nama_ibu")
                txt_alm_ibu.Text = MySqlDr("alamat_ibu")
                txt_kerja_ibu.Text = MySqlDr("pekerjaan_ibu")
                Combo_agama_ibu.Text = MySqlDr("agama_ibu")
                Combo_pendidikan_ibu.Text = MySqlDr("pendidikan_ibu")
                ' The birth order starts from 1, so that neither field's rule compares a stored value
                ' with the student shown before.
                txt_anak_ke.Text = 1
                txt_saudara.Text = MySqlDr("jml_saudara")
                txt_anak_ke.Text = MySqlDr("anak_ke")
                Combo_anak.Text = MySqlDr("setatus_anak")
                ' Only the exact text Wali Kandung counts as the parents being the guardian, which
                ' disables TabWali; anything else enables it for a separate guardian.
                If MySqlDr("setatus_wali") = "Wali Kandung" Then
                    opt_wali_orangtua.Checked = True
                    TabWali.Enabled = False
                Else
                    opt_wali_ganti.Checked = True
                    TabWali.Enabled = True
                End If
                txt_wali.Text = MySqlDr("nama_wali")
                txt_alm_wali.Text = MySqlDr("alamat_wali")
                txt_kerja_wali.Text = MySqlDr("pekerjaan_wali")
                Combo_Agama_wali.Text = MySqlDr("agama_wali")
                Combo_pendidikan_wali.Text = MySqlDr("pendidikan_wali")
                Combo_hubwali.Text = MySqlDr("hubungan_wali")
                txtPenghasilanWali.Text = MySqlDr("penghasilan_wali")
            End If
            MySqlDr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MySqlDr.Close()
        End Try
        With MySqlCmd
            .CommandText = "Select * from Syarat Where kode_daftar = @kode"
            .Connection = MySqlConn
            .Parameters.Clear()
            .Parameters.AddWithValue("@kode", txtKodePendaftaran.Text)
        End With
        Try
            MySqlDr = MySqlCmd.ExecuteReader()
            If MySqlDr.Read Then
                ' Each of the five requirement columns checks its box only on the exact stored
                ' text and unchecks it otherwise; with no Syarat row the boxes keep their current
                ' state.
                If MySqlDr("FotoCopyKK") = "Telah di kumpulkan" Then
                    CheckCopyKK.Checked = True
                Else
                    CheckCopyKK.Checked = False
                End If
                If MySqlDr("FotoCopySKHUN") = "Telah di kumpulkan" Then
                    CheckSKHUN.Checked = True
                Else
                    CheckSKHUN.Checked = False
                End If
                If MySqlDr("FotoSiswa") = "Telah di kumpulkan" Then
                    CheckFoto.Checked = True
                Else
                    CheckFoto.Checked = False
                End If
                If MySqlDr("FotoCopyIjazah") = "Telah di kumpulkan" Then
                    CheckCopyIjazah.Checked = True
                Else
                    CheckCopyIjazah.Checked = False
                End If
                If MySqlDr("BiayaDaftar") = "Telah di bayar" Then
                    CheckRegistrasi.Checked = True
                Else
                    CheckRegistrasi.Checked = False
                End If
            End If
            MySqlDr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MySqlDr.Close()
        End Try
        ' Runs last, after the Syarat reader is closed, because it reuses the same command and
        ' reader.
        IsiPrestasi()
    End Sub
    ''' <summary>
    ''' Re-runs the search on every change of the text. Combo_cari picks the column: Nama Siswa
    ''' searches nama, No Induk searches nis, and any other choice searches asal_SMP. Results are
    ''' limited to the school year in My.Settings.Tahun.
    ''' </summary>
    Private Sub txt_cari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_cari.TextChanged
        If Combo_cari.Text = "Nama Siswa" Then
            StrSQL = "select * from siswa where nama like @cari and tahun_ajaran = @tahun;"
        ElseIf Combo_cari.Text = "No Induk" Then
            StrSQL = "select * from siswa where nis like @cari and tahun_ajaran = @tahun;"
        Else
            StrSQL = "select * from siswa where asal_SMP like @cari and tahun_ajaran = @tahun;"
        End If
        MySqlCmd.CommandText = StrSQL
        MySqlCmd.Connection = MySqlConn
        MySqlCmd.Parameters.Clear()
        ' The text is wrapped in wildcards, so typing Budi matches %Budi% anywhere in the column,
        ' and an empty box matches every student of that year.
        MySqlCmd.Parameters.AddWithValue("@cari", "%" & txt_cari.Text & "%")
        MySqlCmd.Parameters.AddWithValue("@tahun", My.Settings.Tahun)
        Try
            MySqlDr = MySqlCmd.ExecuteReader()
            ' Cleared only after the reader opens, so a failed query leaves the previous results
            ' listed.
            tabel_siswa.Items.Clear()
            While MySqlDr.Read
                With tabel_siswa.Items.Add(MySqlDr("kode_daftar"))
                    .subitems.add(MySqlDr("nis"))
                    .subitems.add(MySqlDr("nama"))
                    .subitems.add(MySqlDr("alamat"))
                    .subitems.add(MySqlDr("jenis_kelamin"))
                    .subitems.add(MySqlDr("jurusan"))
                    .subitems.add(MySqlDr("tgl_lahir"))
                    .subitems.add(MySqlDr("asal_SMP"))
                End With
            End While
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        MySqlCmd.Dispose()
        MySqlDr.Close()
    End Sub

    ''' <summary>
    ''' Accepts digits, backspace and the decimal point and swallows every other key; a second point
    ''' still gets through, and the TextChanged handler then resets the box.
    ''' </summary>
    Private Sub txt_mtk_KeyPress(sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_mtk.KeyPress
        If (e.KeyChar >= "0" AndAlso e.KeyChar <= "9") OrElse _
              e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) OrElse e.KeyChar = "." Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txt_mtk_TextChanged(sender As Object, e As EventArgs) Handles txt_mtk.TextChanged
        Try
            ' The comparison converts the text to a number implicitly; text that does not parse,
            ' such as an empty box or 1.2.3, throws and the catch resets the box to 0. Typing 150
            ' warns and resets it to 0. Each reset raises TextChanged again, where 0 passes the
            ' check.
            If txt_mtk.Text > 100 Then
                MessageBox.Show("Nilai tidak boleh lebih dari 100 !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txt_mtk.Text = 0
            End If
            ' ResetChart is reached only when the text parsed as a number.
            ResetChart()
        Catch ex As Exception
            txt_mtk.Text = 0
        End Try
    End Sub

    ''' <summary>
    ''' Same key filter as txt_mtk, applied to txt_bi.
    ''' </summary>
    Private Sub txt_bi_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_bi.KeyPress
        If (e.KeyChar >= "0" AndAlso e.KeyChar <= "9") OrElse _
              e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) OrElse e.KeyChar = "." Then
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same limit and reset rules as txt_mtk_TextChanged: values above 100 warn and become 0, and
    ''' unparseable text becomes 0 without a warning.
    ''' </summary>
    Private Sub txt_bi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_bi.TextChanged
        Try
            If txt_bi.Text > 100 Then
                MessageBox.Show("Nilai tidak boleh lebih dari 100 !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txt_bi.Text = 0
            End If
            ResetChart()
        Catch ex As Exception
            txt_bi.Text = 0
        End Try
    End Sub


End Class
