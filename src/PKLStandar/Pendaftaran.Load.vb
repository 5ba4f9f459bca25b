' Sets up the student registration form: it clears, enables and disables the input controls, loads
' the current school year's students into tabel_siswa, binds the department list, seeds the score
' charts and generates the next registration and achievement codes. All database work goes through
' one shared command, reader and connection, so each query sets CommandText and Connection again
' and closes the reader before the next query runs. Codes are a prefix plus a number padded to
' four digits. The next number comes from the highest stored code, or, for achievements, from the
' last row of TabelPrestasi when that is higher. Pendaftaran_Load fixes the start-up order and
' ends with the inputs disabled.
Imports MySql.Data.MySqlClient
Partial Public Class Pendaftaran
    Inherits System.Windows.Forms.Form

    'Script buat permulaan form
    Private Sub bersih() 'membersihkan isia textbox program
        ' Resets every input to its empty state: text fields to blank, score boxes to 0,
        ' checkboxes and decision options unchecked, birth date to today. The registration code,
        ' the achievement code and the TabelPrestasi rows are left as they are.
        Me.txtNamaSiswa.Text = ""
        Me.txtNoInduk.Text = ""
        Me.txtAlamatSiswa.Text = ""
        Me.txtAsalSekolah.Text = ""
        Me.ComboJurusan.Text = ""
        Me.BoxFoto.Image = Nothing
        Me.txtAsalSMAPindahan.Text = ""
        Me.ComboKelas.Text = ""
        Me.DateTglLahir.Value = Today
        Me.txtAlamatAsalPindahan.Text = ""
        Me.txtAlamatSMP.Text = ""

        Me.TxtNmPrestasi.Text = ""
        Me.TxtTahunPrestasi.Text = ""
        Me.ComboTingkatPrestasi.Text = ""

        ' Scores are set to the Integer 0, which Text receives as "0", so the score boxes start
        ' with a number rather than an empty string.
        Me.txt_en.Text = 0
        Me.txt_bi.Text = 0
        Me.txt_ipa.Text = 0
        Me.txt_ips.Text = 0
        Me.txt_mtk.Text = 0
        Me.txt_rata2.Text = 0
        Me.TxtNilaiSeleksi.Text = 0

        Me.txt_ayah.Text = ""
        Me.txt_alm_ayah.Text = ""
        Me.txt_kerja_ayah.Text = ""
        Me.Combo_agama_ayah.Text = ""
        Me.Combo_pendidikan_ayah.Text = ""
        Me.txtTotalPenghasilanOrtu.Text = ""
        Me.txt_ibu.Text = ""
        Me.txt_alm_ibu.Text = ""
        Me.txt_kerja_ibu.Text = ""
        Me.Combo_agama_ibu.Text = ""
        Me.Combo_pendidikan_ibu.Text = ""
        Me.txt_anak_ke.Text = ""
        Me.txt_saudara.Text = ""

        Me.Combo_anak.Text = ""
        Me.txt_wali.Text = ""
        Me.txt_alm_wali.Text = ""
        Me.txt_kerja_wali.Text = ""
        Me.Combo_Agama_wali.Text = ""
        Me.Combo_pendidikan_wali.Text = ""
        Me.Combo_hubwali.Text = ""
        Me.txtPenghasilanWali.Text = ""

        Me.CheckCopyIjazah.Checked = False
        Me.CheckCopyKK.Checked = False
        Me.CheckFoto.Checked = False
        Me.CheckRegistrasi.Checked = False
        Me.CheckSKHUN.Checked = False

        ' All four decision options are cleared, so after a reset no admission decision is
        ' selected until the user picks one.
        Me.OptTerimaSiswa.Checked = False
        Me.OptTolakSiswa.Checked = False
        Me.OptTerimaBersyarat.Checked = False
        Me.OptBelumDiPutuskan.Checked = False
        Me.TxtSyaratDiterima.Text = ""

    End Sub
    ''' <summary>
    ''' Enables the data-entry controls for a record. CmdTambahPrestasi is the only achievement
    ''' button enabled here; the save, update and delete buttons keep whatever state they had.
    ''' </summary>
    Private Sub Aktif()
        Me.txtNamaSiswa.Enabled = True
        Me.txtNoInduk.Enabled = True
        Me.txtAlamatSiswa.Enabled = True
        Me.txtAsalSekolah.Enabled = True
        Me.ComboJurusan.Enabled = True
        Me.txtAsalSMAPindahan.Enabled = True
        Me.ComboKelas.Enabled = True
        Me.DateTglLahir.Enabled = True
        Me.txtAlamatAsalPindahan.Enabled = True
        Me.txtAlamatSMP.Enabled = True

        Me.CmdTambahPrestasi.Enabled = True
        Me.TxtNmPrestasi.Enabled = True
        Me.TxtTahunPrestasi.Enabled = True
        Me.ComboTingkatPrestasi.Enabled = True
        Me.txt_en.Enabled = True
        Me.txt_bi.Enabled = True
        Me.txt_ipa.Enabled = True
        Me.txt_ips.Enabled = True
        Me.txt_mtk.Enabled = True
        Me.txt_rata2.Enabled = True
        Me.TxtNilaiSeleksi.Enabled = True

        Me.txt_ayah.Enabled = True
        Me.txt_alm_ayah.Enabled = True
        Me.txt_kerja_ayah.Enabled = True
        Me.Combo_agama_ayah.Enabled = True
        Me.Combo_pendidikan_ayah.Enabled = True
        Me.txtTotalPenghasilanOrtu.Enabled = True
        Me.txt_ibu.Enabled = True
        Me.txt_alm_ibu.Enabled = True
        Me.txt_kerja_ibu.Enabled = True
        Me.Combo_agama_ibu.Enabled = True
        Me.Combo_pendidikan_ibu.Enabled = True

        Me.txt_wali.Enabled = True
        Me.txt_alm_wali.Enabled = True
        Me.txt_kerja_wali.Enabled = True
        Me.Combo_Agama_wali.Enabled = True
        Me.Combo_pendidikan_wali.Enabled = True
        Me.Combo_hubwali.Enabled = True
        Me.txtPenghasilanWali.Enabled = True

    End Sub
    ''' <summary>
    ''' Disables the same inputs Aktif enables, plus all four achievement buttons; this is the
    ''' read-only state the form opens in.
    ''' </summary>
    Private Sub NonAktif()
        Me.txtNamaSiswa.Enabled = False
        Me.txtNoInduk.Enabled = False
        Me.txtAlamatSiswa.Enabled = False
        Me.txtAsalSekolah.Enabled = False
        Me.ComboJurusan.Enabled = False
        Me.txtAsalSMAPindahan.Enabled = False
        Me.ComboKelas.Enabled = False
        Me.DateTglLahir.Enabled = False
        Me.txtAlamatAsalPindahan.Enabled = False
        Me.txtAlamatSMP.Enabled = False

        Me.CmdSimpanPrestasi.Enabled = False
        Me.CmdTambahPrestasi.Enabled = False
        Me.CmdUpdatePrestasi.Enabled = False
        Me.CmdHapusPrestasi.Enabled = False

        Me.txt_en.Enabled = False
        Me.txt_bi.Enabled = False
        Me.txt_ipa.Enabled = False
        Me.txt_ips.Enabled = False
        Me.txt_mtk.Enabled = False
        Me.txt_rata2.Enabled = False
        Me.TxtNilaiSeleksi.Enabled = False

        Me.txt_ayah.Enabled = False
        Me.txt_alm_ayah.Enabled = False
        Me.txt_kerja_ayah.Enabled = False
        Me.Combo_agama_ayah.Enabled = False
        Me.Combo_pendidikan_ayah.Enabled = False
        Me.txtTotalPenghasilanOrtu.Enabled = False
        Me.txt_ibu.Enabled = False
        Me.txt_alm_ibu.Enabled = False
        Me.txt_kerja_ibu.Enabled = False
        Me.Combo_agama_ibu.Enabled = False
        Me.Combo_pendidikan_ibu.Enabled = False

        Me.txt_wali.Enabled = False
        Me.txt_alm_wali.Enabled = False
        Me.txt_kerja_wali.Enabled = False
        Me.Combo_Agama_wali.Enabled = False
        Me.Combo_pendidikan_wali.Enabled = False
        Me.Combo_hubwali.Enabled = False
        Me.txtPenghasilanWali.Enabled = False
    End Sub
    Public Sub IsiTabelSiswa()
        StrSQL = "SELECT siswa.kode_daftar, siswa.nis, siswa.nama, siswa.jenis_kelamin, siswa.alamat, siswa.tgl_lahir, siswa.asal_SMP"
        StrSQL = StrSQL & ", siswa.jurusan FROM siswa WHERE siswa.tahun_ajaran = @tahun"

        MySqlCmd.CommandText = StrSQL
        MySqlCmd.Connection = MySqlConn
        ' Parameters are cleared first because the same command object is reused by every query in
        ' this form.
        MySqlCmd.Parameters.Clear()
        MySqlCmd.Parameters.AddWithValue("@tahun", My.Settings.Tahun)
        Try
            MySqlDr = MySqlCmd.ExecuteReader
            ' The list is emptied only after the reader opens, so a failed query leaves the
            ' previous rows in place.
            tabel_siswa.Items.Clear()
            While MySqlDr.Read
                With tabel_siswa.Items.Add(MySqlDr.Item("kode_daftar"))
                    ' Subitems follow the list's column order, not the SELECT order: nis, nama,
                    ' alamat, jenis_kelamin, jurusan, tgl_lahir, asal_SMP, with kode_daftar as the
                    ' item text.
                    .subitems.add(MySqlDr.Item("nis"))
                    .subitems.add(MySqlDr.Item("nama"))
                    .subitems.add(MySqlDr.Item("alamat"))
                    .subitems.add(MySqlDr.Item("jenis_kelamin"))
                    .subitems.add(MySqlDr.Item("jurusan"))
                    .subitems.add(MySqlDr.Item("tgl_lahir"))
                    .subitems.add(MySqlDr.Item("asal_SMP"))
                End With
            End While
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        MySqlCmd.Parameters.Clear()
        MySqlCmd.Dispose()
        ' The reader must be closed before another command runs on MySqlConn, because the
        ' connection allows only one open reader; a failed read closes it here too.
        MySqlDr.Close()
    End Sub
    ''' <summary>
    ''' Puts the next registration code into txtKodePendaftaran. A count query decides whether siswa
    ''' has rows. With none the code is KD-PSB-0001; otherwise the highest kode_daftar is split on
    ''' "-" and its last part is incremented.
    ''' </summary>
    Private Sub KodeOto()
        Dim kode, akhir, Nol As String
        Dim Tampung, pjg, pjg_kode As Integer
        Dim split() As String
        Dim ReadOK As Boolean
        Try

            MySqlCmd.CommandText = "Select Count(kode_daftar) As Jml From Siswa"
            MySqlCmd.Connection = MySqlConn
            MySqlDr = MySqlCmd.ExecuteReader
            If MySqlDr.Read Then
                ' The count is read as text and compared with 0 through VB's implicit conversion,
                ' so a count of 3 gives ReadOK True and 0 gives False.
                ReadOK = (MySqlDr("Jml").ToString > 0)
                If ReadOK Then
                    ReadOK = True
                Else
                    ReadOK = False
                End If
                MySqlDr.Close()
            End If


            If ReadOK Then
                MySqlCmd.CommandText = "SELECT Max(kode_daftar) as Akhir from siswa"
                MySqlCmd.Connection = MySqlConn
                MySqlDr = MySqlCmd.ExecuteReader
                If MySqlDr.Read Then
                    kode = CStr(MySqlDr("akhir"))
                    split = kode.Split("-")
                    akhir = split(UBound(split))
                    ' Example: Max "KD-PSB-0041" splits into KD, PSB and 0041; 0041 converts to
                    ' 41, Tampung is 42, pjg is 2, two zeros are added and the code becomes
                    ' KD-PSB-0042.
                    Tampung = akhir + 1
                    pjg = Tampung.ToString.Length
                    ' Nol gets 4 - length zeros, so the number is padded to four digits and 1000
                    ' still sorts above 0999.
                    pjg_kode = 4 - pjg
                    Nol = ""
                    ' With five or more digits pjg_kode is zero or negative, so the loop does not
                    ' run and 10000 gives KD-PSB-10000.
                    For i = 1 To pjg_kode Step 1
                        Nol = Nol & "0"
                    Next
                    Me.txtKodePendaftaran.Text = "KD-PSB-" & Nol & Tampung
                End If
                MySqlDr.Close()
            Else
                Me.txtKodePendaftaran.Text = "KD-PSB-0001"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same scheme as KodeOto for the prestasi table, writing KD-PTS- codes into TxtKdPrestasi;
    ''' here the first reader is closed whether or not Read returned a row.
    ''' </summary>
    Private Sub KodePrestasi()
        Dim kode, akhir, Nol As String
        Dim Tampung, pjg, pjg_kode As Integer
        Dim split() As String
        Dim ReadOK As Boolean
        Try
            MySqlCmd.CommandText = "Select Count(kode_prestasi) As jml from prestasi"
            MySqlCmd.Connection = MySqlConn
            MySqlDr = MySqlCmd.ExecuteReader
            If MySqlDr.Read Then
                ReadOK = (MySqlDr("jml").ToString > 0)
                If ReadOK Then
                    ReadOK = True
                Else
                    ReadOK = False
                End If
            End If
            MySqlDr.Close()
            If ReadOK Then

                MySqlCmd.CommandText = "SELECT Max(kode_prestasi) as Akhir from prestasi"
                MySqlCmd.Connection = MySqlConn
                MySqlDr = MySqlCmd.ExecuteReader
                If MySqlDr.Read Then
                    kode = CStr(MySqlDr("akhir"))
                    split = kode.Split("-")
                    akhir = split(UBound(split))
                    Tampung = akhir + 1
                    pjg = Tampung.ToString.Length
                    pjg_kode = 4 - pjg
                    Nol = ""
                    For i = 1 To pjg_kode Step 1
                        Nol = Nol & "0"
                    Next
                    Me.TxtKdPrestasi.Text = "KD-PTS-" & Nol & Tampung
                End If
                MySqlDr.Close()
            Else
                Me.TxtKdPrestasi.Text = "KD-PTS-0001"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Derives the next achievement code from the last row of TabelPrestasi instead of the
    ''' database, so a list that runs ahead of the stored codes is continued rather than restarted.
    ''' It needs at least one row. SwitchKode calls it only when the list's suffix is higher than
    ''' the database's, which cannot happen with an empty list.
    ''' </summary>
    Private Sub TempKodePrestasi()
        Dim Tampung, pjg, pjg_kode As Integer
        Dim Akhir, Nol As String
        Dim KodeTabel As String
        ' Only the last item's text is read, so it is the highest code only when the rows are in
        ' ascending code order.
        KodeTabel = TabelPrestasi.Items(TabelPrestasi.Items.Count - 1).Text
        Dim SplitTabel() As String
        SplitTabel = KodeTabel.Split("-")
        Akhir = SplitTabel(UBound(SplitTabel))
        Tampung = Akhir + 1
        pjg = Tampung.ToString.Length
        pjg_kode = 4 - pjg
        Nol = ""
        For i = 1 To pjg_kode Step 1
            Nol = Nol & "0"
        Next
        Me.TxtKdPrestasi.Text = "KD-PTS-" & Nol & Tampung
    End Sub
    ''' <summary>
    ''' Takes the higher of two suffixes: the highest code stored in prestasi and the last code in
    ''' TabelPrestasi. If the database is not lower it rebuilds from the database, otherwise it
    ''' continues from the list. With an empty list AkhirTabel stays 0.
    ''' </summary>
    Private Sub SwitchKode()
        Dim KodeDatabase, KodeTabel As String
        Dim Akhir, AkhirTabel As Integer
        Dim SplitDatabase() As String
        Dim SplitTabel() As String

        With MySqlCmd
            .CommandText = "Select Max(kode_prestasi) As Akhir from Prestasi"
            .Connection = MySqlConn
        End With

        Try

            MySqlDr = MySqlCmd.ExecuteReader

            If MySqlDr.Read Then
                KodeDatabase = MySqlDr("Akhir").ToString()
                SplitDatabase = KodeDatabase.Split("-")
                ' The text suffix is converted to a number here, so "0012" compares as 12 and an
                ' empty table (Max is NULL) as 0.
                Akhir = Val(SplitDatabase(UBound(SplitDatabase)))

            End If
            MySqlDr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        If TabelPrestasi.Items.Count > 0 Then
            KodeTabel = TabelPrestasi.Items(TabelPrestasi.Items.Count - 1).Text
            SplitTabel = KodeTabel.Split("-")
            ' Assigning the string suffix to an Integer converts it, so "0007" becomes 7.
            AkhirTabel = SplitTabel(UBound(SplitTabel))
        End If
        ' Example: a highest stored code of KD-PTS-0005 and a last list row of KD-PTS-0007 give 5
        ' < 7, so TempKodePrestasi yields KD-PTS-0008. When the suffixes are equal, the database
        ' path is taken.
        If Akhir >= AkhirTabel Then
            KodePrestasi()
        Else
            TempKodePrestasi()
        End If

    End Sub

    ''' <summary>
    ''' Adds zero-valued points for the five subjects and the selection score, so the charts show
    ''' their categories before any scores are entered. It does not clear existing points, so a
    ''' second call would add a second set.
    ''' </summary>
    Private Sub chart_kosong()
        ChartNilai.Series("Nilai Siswa").Points.AddXY("MTK", 0)
        ChartNilai.Series("Nilai Siswa").Points.AddXY("B.Indonesia", 0)
        ChartNilai.Series("Nilai Siswa").Points.AddXY("B.Inggris", 0)
        ChartNilai.Series("Nilai Siswa").Points.AddXY("IPA", 0)
        ChartNilai.Series("Nilai Siswa").Points.AddXY("IPS", 0)
        ChartNilaiSeleksi.Series("Nilai Seleksi").Points.AddXY("Nilai Seleksi", 0)
    End Sub
    ''' <summary>
    ''' Appends one point per subject from the score boxes, in the same category order as
    ''' chart_kosong. The series has to be cleared first, as ResetChart does, or the points pile up.
    ''' </summary>
    Private Sub chart_nilai()
        ChartNilai.Series("Nilai Siswa").Points.AddXY("MTK", txt_mtk.Text)
        ChartNilai.Series("Nilai Siswa").Points.AddXY("B.Indonesia", txt_bi.Text)
        ChartNilai.Series("Nilai Siswa").Points.AddXY("B.Inggris", txt_en.Text)
        ChartNilai.Series("Nilai Siswa").Points.AddXY("IPA", txt_ipa.Text)
        ChartNilai.Series("Nilai Siswa").Points.AddXY("IPS", txt_ips.Text)
    End Sub
    ''' <summary>
    ''' Redraws the subject chart from the score boxes and recomputes txt_rata2 from the same five
    ''' values.
    ''' </summary>
    Private Sub ResetChart()
        ChartNilai.Series("Nilai Siswa").Points.Clear()
        chart_nilai()
        Try
            Dim mtk, bi, en, ipa, ips, rata2 As Integer
            ' An empty box counts as 0 in the average but still adds to the divisor of 5.
            If Me.txt_mtk.Text = "" Then
                mtk = 0
            Else
                mtk = Me.txt_mtk.Text
            End If
            If Me.txt_bi.Text = "" Then
                bi = 0
            Else
                bi = Me.txt_bi.Text
            End If
            If Me.txt_en.Text = "" Then
                en = 0
            Else
                en = Me.txt_en.Text
            End If
            If Me.txt_ipa.Text = "" Then
                ipa = 0
            Else
                ipa = Me.txt_ipa.Text
            End If
            If Me.txt_ips.Text = "" Then
                ips = 0
            Else
                ips = Me.txt_ips.Text
            End If
            ' Example: 80, 75, 90, 85 and 72 sum to 402, and 402 / 5 is 80.4, which the Integer
            ' rata2 stores as 80. Text that is not a number throws on conversion; the empty Catch
            ' swallows it and txt_rata2 keeps its old value.
            rata2 = (mtk + bi + en + ipa + ips) / 5
            Me.txt_rata2.Text = rata2
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Binds ComboJurusan to the NamaJurusan column of Jurusan. Binding selects the first row, and
    ''' SelectedIndex -1 then leaves the box showing no department.
    ''' </summary>
    Public Sub IsiComboJurusan()
        StrSQL = "select NamaJurusan from Jurusan"
        Dim adapter As New MySqlDataAdapter(StrSQL, MySqlConn)
        Dim ds As New DataSet()
        adapter.Fill(ds, "jurusan")
        With ComboJurusan
            .DataSource = ds.Tables("jurusan")
            .ValueMember = "NamaJurusan"
            .SelectedIndex = -1
        End With
        adapter.Dispose()
        ds.Dispose()
    End Sub

    Private Sub Pendaftaran_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Moves Panel_Pindahan so its right edge lines up with Panel_Input's right edge, keeping
        ' its own vertical position.
        Me.Panel_Pindahan.Location = New Point(Me.Panel_Input.Location.X + Me.Panel_Input.Width - Me.Panel_Pindahan.Width, Me.Panel_Pindahan.Location.Y)
        ' The student list, departments, charts and both codes are loaded before the form is
        ' shown; KodePrestasi here reads only the database.
        IsiTabelSiswa()
        IsiComboJurusan()
        chart_kosong()
        KodeOto()
        KodePrestasi()
        Me.OptSiswaBaru.Checked = True
        ' NonAktif comes last, so the form opens read-only with fresh codes already shown.
        NonAktif()
    End Sub

End Class
