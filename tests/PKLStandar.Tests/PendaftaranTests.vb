Imports PKL_Standar

Public Class PendaftaranTests

    ''' <summary>
    ''' Each test starts from a reset database with two majors and an administrator session, so a
    ''' major can be picked and Hapus is allowed.
    ''' </summary>
    Public Sub New()
        Db.Reset()
        Db.Execute("INSERT INTO jurusan VALUES ('JRS-0001', 'IPA'), ('JRS-0002', 'IPS')")
        LoginTests.Login("ADMIN", "ADMIN")
    End Sub

    ''' <summary>Opens Pendaftaran from the ribbon (Pendaftaran > Data Pendaftaran).</summary>
    Friend Shared Function Open() As Pendaftaran
        ' The form is opened through the ribbon on every call, and the helper returns whatever
        ' Ui.Forms.Pendaftaran holds afterwards.
        Return Ui.Run(Function()
                          Ui.Forms.Menu_Utama.CmdPendaftaran.Activate()
                          Return Ui.Forms.Pendaftaran
                      End Function)
    End Function

    ''' <summary>
    ''' Draws a solid 40 by 50 bitmap, saves it as PNG in the temp folder and loads it back from
    ''' there. SelectingAStudentLoadsEveryTab checks that size after the photo is reloaded from the
    ''' database.
    ''' </summary>
    Friend Shared Function Photo() As Image
        Dim File As String = IO.Path.Combine(IO.Path.GetTempPath(), "foto-siswa.png")
        Using Picture As New Bitmap(40, 50), g As Graphics = Graphics.FromImage(Picture)
            g.Clear(Color.SteelBlue)
            Picture.Save(File, Imaging.ImageFormat.Png)
        End Using
        Return Bitmap.FromFile(File)
    End Function

    ''' <summary>Tambah, then every tab filled as a user would, with one achievement and a photo.</summary>
    Friend Shared Sub FillNew(ByVal f As Pendaftaran, ByVal nis As String, ByVal nama As String, Optional ByVal pindahan As Boolean = False, Optional ByVal prestasi As Boolean = True)
        ' Tambah comes first, so the form holds fresh registration and achievement codes before
        ' any field is filled.
        f.CmdTambah.PerformClick()
        f.txtNoInduk.Text = nis
        f.txtNamaSiswa.Text = nama
        ' A birth date long in the past passes the date check; SimpanStopsAtTheFirstGap sets
        ' today's date to make that check fail.
        f.DateTglLahir.Value = New Date(2000, 5, 17)
        f.txtAlamatSiswa.Text = "Jl. Sunan Kudus"
        f.txtAsalSekolah.Text = "SMP 1 Kudus"
        f.txtAlamatSMP.Text = "Kudus"
        f.ComboJurusan.Text = "IPA"
        f.OptWanita.Checked = True
        If pindahan Then
            ' The transfer panel is driven by a timer, so Ui.Settle is called with that timer
            ' before the panel's fields are filled.
            f.OptSiswaPindahan.PerformClick()
            Ui.Settle(f.TimerBukaPindahan)
            f.txtAsalSMAPindahan.Text = "SMA 2 Pati"
            f.ComboKelas.Text = "Kelas XI"
            f.txtAlamatAsalPindahan.Text = "Pati"
        End If
        ' The five scores sum to 408, an average of 81.6, which the form shows and stores as 82.
        f.txt_mtk.Text = "80"
        f.txt_bi.Text = "75"
        f.txt_en.Text = "90"
        f.txt_ipa.Text = "85"
        f.txt_ips.Text = "78"
        f.TxtNilaiSeleksi.Text = "70"
        ' Parent names are built from the applicant's name, so reports can tell the rows apart.
        f.txt_ayah.Text = "Ayah " & nama
        f.txt_alm_ayah.Text = "Kudus"
        f.txt_ibu.Text = "Ibu " & nama
        f.txt_alm_ibu.Text = "Kudus"
        f.txt_anak_ke.Text = "1"
        f.txt_saudara.Text = "2"
        f.txtTotalPenghasilanOrtu.Text = "3000000"
        f.opt_wali_orangtua.Checked = True
        ' Only the diploma copy and registration fee boxes are ticked. The unticked KK copy is
        ' read back as "Belum di kumpulkan".
        f.CheckCopyIjazah.Checked = True
        f.CheckRegistrasi.Checked = True
        f.OptTerimaSiswa.Checked = True
        ' The achievement goes into the form's list through its own Simpan, before the main save
        ' writes it together with the student.
        If prestasi Then
            f.TabMenu.ActiveTabPage = f.TabPrestasi
            f.CmdTambahPrestasi.PerformClick()
            f.TxtNmPrestasi.Text = "Juara " & nama
            f.ComboTingkatPrestasi.Text = "Kabupaten"
            f.TxtTahunPrestasi.Text = "2010"
            f.CmdSimpanPrestasi.PerformClick()
        End If
        f.BoxFoto.Image = Photo()
    End Sub

    ''' <summary>
    ''' Filling, overriding and saving run in one Ui.Run, so ubah always sees FillNew's values and
    ''' its changes land before Simpan.
    ''' </summary>
    Friend Shared Sub Register(ByVal nis As String, ByVal nama As String, Optional ByVal pindahan As Boolean = False, Optional ByVal prestasi As Boolean = True, Optional ByVal ubah As Action(Of Pendaftaran) = Nothing)
        Dim f = Open()
        Ui.Run(Sub()
                   FillNew(f, nis, nama, pindahan, prestasi)
                   If ubah IsNot Nothing Then ubah(f)
                   f.CmdSimpan.PerformClick()
               End Sub)
    End Sub

    Private Shared Sub SelectStudent(ByVal f As Pendaftaran, ByVal kode As String)
        Ui.Run(Sub() Ui.ClickRow(f.tabel_siswa, kode))
    End Sub

    <Fact>
    Public Sub TambahGivesTheNextCodes()
        ' An unsaved Tambah proposal does not use up a number: the first save still takes 0001,
        ' and the next Tambah offers 0002.
        Dim f = Open()
        Ui.Run(Sub() f.CmdTambah.PerformClick())
        Assert.Equal("KD-PSB-0001", Ui.Run(Function() f.txtKodePendaftaran.Text))
        Assert.Equal("KD-PTS-0001", Ui.Run(Function() f.TxtKdPrestasi.Text))
        Register("1001", "Ani")
        Ui.Run(Sub() f.CmdTambah.PerformClick())
        Assert.Equal("KD-PSB-0002", Ui.Run(Function() f.txtKodePendaftaran.Text))
        Assert.Equal("KD-PTS-0002", Ui.Run(Function() f.TxtKdPrestasi.Text))
        ' Tambah itself raises no message; only the save confirmation appears.
        Assert.Equal({"Informasi !: Data siswa Ani tersimpan !"}, Ui.Shown)
    End Sub

    <Fact>
    Public Sub CodesKeepFourDigitsPast999()
        ' Rows at 0999 are seeded directly, so the next codes roll over to 1000 and still have
        ' four digits.
        Db.Execute("INSERT INTO siswa (kode_daftar, tahun_ajaran) VALUES ('KD-PSB-0999', 2010); INSERT INTO prestasi (kode_prestasi, kode_daftar) VALUES ('KD-PTS-0999', 'KD-PSB-0999')")
        Dim f = Open()
        Ui.Run(Sub() f.CmdTambah.PerformClick())
        Assert.Equal("KD-PSB-1000 KD-PTS-1000", Ui.Run(Function() f.txtKodePendaftaran.Text & " " & f.TxtKdPrestasi.Text))
    End Sub

    <Fact>
    Public Sub ACodeTakenMeanwhileWritesNothing()
        Dim f = Open()
        Ui.Run(Sub() FillNew(f, "1001", "Ani"))
        ' Another desk saves its applicant under the same code first.
        Db.Execute("INSERT INTO siswa (kode_daftar, nama, tahun_ajaran) VALUES ('KD-PSB-0001', 'Budi', 2010)")
        Ui.Shown.Clear()
        Ui.Run(Sub() f.CmdSimpan.PerformClick())
        ' A failed siswa insert gives a single warning and leaves the four dependent tables empty.
        Assert.StartsWith("Peringatan !: Gagal simpan ke tabel siswa : ", Assert.Single(Ui.Shown))
        For Each Table In {"nilai", "wali", "syarat", "prestasi"}
            Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM " & Table))
        Next
    End Sub

    <Fact>
    Public Sub AnAchievementCodeTakenMeanwhileIsReported()
        Dim f = Open()
        Ui.Run(Sub() FillNew(f, "1001", "Ani"))
        ' This row takes the achievement code the form proposed, under a different registration.
        Db.Execute("INSERT INTO prestasi VALUES ('KD-PTS-0001', 'KD-PSB-0009', 'Juara Lari', 'Kota', 2010)")
        Ui.Shown.Clear()
        Ui.Run(Sub() f.CmdSimpan.PerformClick())
        ' The student row still saves and is confirmed before the achievement warning, and the
        ' form then offers the next registration code.
        Assert.Equal("Informasi !: Data siswa Ani tersimpan !", Ui.Shown(0))
        Assert.StartsWith("Peringatan !: Gagal simpan ke tabel prestasi : ", Ui.Shown(1))
        Assert.Equal("KD-PSB-0002", Ui.Run(Function() f.txtKodePendaftaran.Text))
    End Sub

    <Fact>
    Public Sub RegisterWritesEveryTable()
        Register("1001", "Ani")
        Assert.Equal({"Informasi !: Data siswa Ani tersimpan !"}, Ui.Shown)
        Dim Siswa = Db.Rows("SELECT * FROM siswa").Rows(0)
        Assert.Equal("KD-PSB-0001", Siswa("kode_daftar"))
        Assert.Equal("Ani", Siswa("nama"))
        Assert.Equal("Perempuan", Siswa("jenis_kelamin"))
        Assert.Equal(New Date(2000, 5, 17), Siswa("tgl_lahir"))
        Assert.Equal("Siswa baru", Siswa("jenis_daftar"))
        Assert.Equal("Di Terima", Siswa("penerimaan"))
        ' The values checked here that FillNew never typed, such as test and tahun_ajaran, are set
        ' by the program.
        Assert.Equal("Test", Siswa("test"))
        Assert.Equal(2011, Siswa("tahun_ajaran"))
        ' The stored bytes must decode back into an image.
        Assert.NotNull(Image.FromStream(New IO.MemoryStream(CType(Siswa("gambar"), Byte()))))
        Dim Nilai = Db.Rows("SELECT * FROM nilai").Rows(0)
        ' The order is the five scores, then their average 82, then the selection score 70.
        Assert.Equal({80, 75, 90, 85, 78, 82, 70}, {Nilai("mtk"), Nilai("b_ind"), Nilai("b_eng"), Nilai("ipa"), Nilai("ips"), Nilai("avg_un"), Nilai("avg_seleksi")})
        Assert.Equal("Ayah Ani", Db.Scalar("SELECT nama_ayah FROM wali WHERE kode_daftar = 'KD-PSB-0001'"))
        Assert.Equal("Telah di kumpulkan|Belum di kumpulkan|Telah di bayar",
                     Db.Scalar("SELECT CONCAT_WS('|', FotoCopyIjazah, FotoCopyKK, BiayaDaftar) FROM syarat WHERE kode_daftar = 'KD-PSB-0001'"))
        Assert.Equal("KD-PTS-0001|KD-PSB-0001|Juara Ani", Db.Scalar("SELECT CONCAT_WS('|', kode_prestasi, kode_daftar, Nama_Prestasi) FROM prestasi"))
        ' After saving, the form's list refreshes to show the one new row.
        Assert.Equal(1, Ui.Run(Function() Ui.Forms.Pendaftaran.tabel_siswa.Items.Count))
    End Sub

    <Fact>
    Public Sub AchievementsStayWithTheirOwnStudent()
        Register("1001", "Ani")
        Register("1002", "Budi", pindahan:=True)
        ' Each achievement row must carry the registration code it was saved with, not the other
        ' applicant's.
        Dim Owners = Db.Rows("SELECT kode_prestasi, kode_daftar FROM prestasi ORDER BY kode_prestasi")
        Assert.Equal({"KD-PTS-0001 KD-PSB-0001", "KD-PTS-0002 KD-PSB-0002"},
                     Owners.Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & r(1)))
        ' The second applicant, saved as a transfer, also keeps FillNew's transfer fields.
        Assert.Equal("Siswa Pindahan|SMA 2 Pati|Kelas XI", Db.Scalar("SELECT CONCAT_WS('|', jenis_daftar, asal_SMA, kelas_asal) FROM siswa WHERE nis = '1002'"))
    End Sub

    <Fact>
    Public Sub SelectingAStudentLoadsEveryTab()
        Register("1001", "Ani", pindahan:=True)
        Dim f = Ui.Run(Function() Ui.Forms.Pendaftaran)
        ' Tambah puts the form in new-entry state first, so every value checked next can only come
        ' from loading the selected row.
        Ui.Run(Sub() f.CmdTambah.PerformClick())
        SelectStudent(f, "KD-PSB-0001")
        Ui.Run(Sub()
                   Assert.Equal("Ani", f.txtNamaSiswa.Text)
                   Assert.Equal(New Date(2000, 5, 17), f.DateTglLahir.Value.Date)
                   Assert.Equal("IPA", f.ComboJurusan.Text)
                   Assert.True(f.OptWanita.Checked AndAlso f.OptSiswaPindahan.Checked AndAlso f.OptTerimaSiswa.Checked)
                   Assert.Equal("SMA 2 Pati", f.txtAsalSMAPindahan.Text)
                   Assert.Equal({"80", "75", "90", "85", "78", "82"}, {f.txt_mtk.Text, f.txt_bi.Text, f.txt_en.Text, f.txt_ipa.Text, f.txt_ips.Text, f.txt_rata2.Text})
                   Assert.Equal("Ayah Ani", f.txt_ayah.Text)
                   Assert.True(f.CheckCopyIjazah.Checked AndAlso f.CheckRegistrasi.Checked AndAlso Not f.CheckCopyKK.Checked)
                   Assert.Equal("Juara Ani", f.TabelPrestasi.Items(0).SubItems(1).Text)
                   ' The size matches Photo's 40 by 50 bitmap, so the image survived the round
                   ' trip through the database.
                   Assert.Equal(New Size(40, 50), f.BoxFoto.Image.Size)
                   Assert.True(f.CmdHapus.Enabled)
               End Sub)
        ' The transfer option's warning, raised while FillNew filled the form, comes before the
        ' save confirmation.
        Assert.Equal({"Peringatan !: Harap mengisi data tambahan di bawah ini !", "Informasi !: Data siswa Ani tersimpan !"}, Ui.Shown)
    End Sub

    <Fact>
    Public Sub AStudentRemovedMeanwhileStillLoadsTheOtherTabs()
        Register("1001", "Ani")
        Dim f = Ui.Run(Function() Ui.Forms.Pendaftaran)
        ' Only the siswa row is removed. Scores, guardian and achievement still load from their
        ' own tables without any message.
        Db.Execute("DELETE FROM siswa")
        Ui.Shown.Clear()
        SelectStudent(f, "KD-PSB-0001")
        Assert.Equal("80 Ayah Ani Juara Ani", Ui.Run(Function() f.txt_mtk.Text & " " & f.txt_ayah.Text & " " & f.TabelPrestasi.Items(0).SubItems(1).Text))
        Assert.Empty(Ui.Shown)
    End Sub

    <Fact>
    Public Sub AnEmptyGuardianOrAchievementColumnLeavesTheConnectionUsable()
        Register("1001", "Ani")
        ' NULLs in one guardian column and one achievement column are read on selection. A search
        ' on the same connection follows to check the connection still works.
        Db.Execute("UPDATE wali SET pekerjaan_ayah = NULL; UPDATE prestasi SET Tingkat = NULL")
        Dim f = Ui.Run(Function() Ui.Forms.Pendaftaran)
        Ui.Shown.Clear()
        SelectStudent(f, "KD-PSB-0001")
        Ui.Run(Sub()
                   Assert.True(f.CheckCopyIjazah.Checked)
                   f.Combo_cari.Text = "Nama Siswa"
                   f.txt_cari.Text = "Ani"
                   Assert.Equal(1, f.tabel_siswa.Items.Count)
               End Sub)
        ' Exactly two messages are expected, and none may mention a DataReader.
        Assert.Equal(2, Ui.Shown.Count)
        Assert.DoesNotContain(Ui.Shown, Function(m) m.Contains("DataReader"))
    End Sub

    <Fact>
    Public Sub AListedRowWithAnEmptyColumnLeavesTheConnectionUsable()
        Register("1001", "Ani")
        ' A NULL school in the listed row is read by both the Pendaftaran search and the Prestasi
        ' search.
        Db.Execute("UPDATE siswa SET asal_SMP = NULL")
        Ui.Shown.Clear()
        Dim f = Open()
        Ui.Run(Sub()
                   f.Combo_cari.Text = "Nama Siswa"
                   f.txt_cari.Text = "Ani"
                   Ui.Forms.Menu_Utama.CmdPrestasi.Activate()
                   Ui.Forms.Prestasi.ComboCari.Text = "Nama"
                   Ui.Forms.Prestasi.TxtCari.Text = "Ani"
               End Sub)
        ' Four messages are expected, none of them about a DataReader or starting with Unhandled.
        Assert.Equal(4, Ui.Shown.Count)
        Assert.DoesNotContain(Ui.Shown, Function(m) m.Contains("DataReader") OrElse m.StartsWith("Unhandled"))
    End Sub

    <Fact>
    Public Sub LoadingAStudentKeepsItsBirthOrderWhateverWasShownBefore()
        ' The first applicant is second of three children and the second is first of one. Loading
        ' them one after the other must show each row's own values, never values left over from
        ' the row shown before.
        Register("1001", "Budi", ubah:=Sub(f)
                                           f.txt_saudara.Text = "3"
                                           f.txt_anak_ke.Text = "2"
                                       End Sub)
        Register("1002", "Citra", ubah:=Sub(f) f.txt_saudara.Text = "1")
        Dim Shown = Function(kode As String) Ui.Run(Function()
                                                         Ui.ClickRow(Ui.Forms.Pendaftaran.tabel_siswa, kode)
                                                         Return Ui.Forms.Pendaftaran.txt_anak_ke.Text & " dari " & Ui.Forms.Pendaftaran.txt_saudara.Text
                                                     End Function)
        Ui.Shown.Clear()
        Assert.Equal("2 dari 3", Shown("KD-PSB-0001"))
        Assert.Equal("1 dari 1", Shown("KD-PSB-0002"))
        Assert.Empty(Ui.Shown)
    End Sub

    <Fact>
    Public Sub SearchFiltersByNameNumberAndSchool()
        Register("1001", "Ani")
        Register("2002", "Budi")
        Dim f = Ui.Run(Function() Ui.Forms.Pendaftaran)
        Dim Found = Function(field As String, text As String) Ui.Run(Function()
                                                                         f.Combo_cari.Text = field
                                                                         f.txt_cari.Text = text
                                                                         Return String.Join(",", f.tabel_siswa.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(2).Text))
                                                                     End Function)
        Assert.Equal("Budi", Found("Nama Siswa", "bud"))
        Assert.Equal("Ani", Found("No Induk", "100"))
        Assert.Equal("Ani,Budi", Found("Asal Sekolah", "SMP 1"))
    End Sub

    <Fact>
    Public Sub UpdateWritesTheChanges()
        Register("1001", "Ani")
        Dim f = Ui.Run(Function() Ui.Forms.Pendaftaran)
        ' The registration date is moved into the past, so the test can see Update keep it.
        Db.Execute("UPDATE siswa SET tgl_daftar = '2011-07-01'")
        SelectStudent(f, "KD-PSB-0001")
        Ui.Run(Sub()
                   f.txtNamaSiswa.Text = "Ani Lestari"
                   f.txt_mtk.Text = "95"
                   f.CheckRegistrasi.Checked = False
                   f.CmdUpdate.PerformClick()
               End Sub)
        Assert.Equal("Ani Lestari", Db.Scalar("SELECT nama FROM siswa"))
        Assert.Equal(New Date(2011, 7, 1), Db.Scalar("SELECT tgl_daftar FROM siswa"))
        Assert.Equal(95, Db.Scalar("SELECT mtk FROM nilai"))
        Assert.Equal("Belum di bayar", Db.Scalar("SELECT BiayaDaftar FROM syarat"))
        ' The existing achievement keeps its code through the update.
        Assert.Equal("KD-PTS-0001", Db.Scalar("SELECT kode_prestasi FROM prestasi WHERE kode_daftar = 'KD-PSB-0001'"))
    End Sub

    <Fact>
    Public Sub AFailedUpdateChangesNoTable()
        Register("1001", "Ani")
        Dim f = Ui.Run(Function() Ui.Forms.Pendaftaran)
        SelectStudent(f, "KD-PSB-0001")
        Ui.Run(Sub()
                   f.txtNamaSiswa.Text = "Ani Lestari"
                   ' Adding an achievement on the form before Update gives the update a second
                   ' insert that can fail.
                   f.CmdTambahPrestasi.PerformClick()
                   f.TxtNmPrestasi.Text = "Juara Catur"
                   f.ComboTingkatPrestasi.Text = "Kota"
                   f.TxtTahunPrestasi.Text = "2010"
                   f.CmdSimpanPrestasi.PerformClick()
               End Sub)
        ' Another desk stores its achievement under the code just given to this one.
        Db.Execute("INSERT INTO prestasi VALUES ('KD-PTS-0002', 'KD-PSB-0009', 'Juara Lari', 'Kota', 2010)")
        Ui.Shown.Clear()
        Ui.Run(Sub() f.CmdUpdate.PerformClick())
        ' The duplicate key gives one message, and neither the name change nor the new achievement
        ' is kept. The update's tables therefore change together or not at all.
        Assert.Contains("Duplicate entry", Assert.Single(Ui.Shown))
        Assert.Equal("Ani", Db.Scalar("SELECT nama FROM siswa"))
        Assert.Equal("KD-PTS-0001", Db.Scalar("SELECT GROUP_CONCAT(kode_prestasi) FROM prestasi WHERE kode_daftar = 'KD-PSB-0001'"))
    End Sub

    <Fact>
    Public Sub HapusRemovesTheStudentFromEveryTable()
        Register("1001", "Ani")
        Register("1002", "Budi")
        Dim f = Ui.Run(Function() Ui.Forms.Pendaftaran)
        SelectStudent(f, "KD-PSB-0001")
        ' Yes answers the delete confirmation.
        Ui.Answers.Enqueue(DialogResult.Yes)
        Ui.Run(Sub() f.CmdHapus.PerformClick())
        ' Every table loses the selected code's rows and keeps the other applicant's single row.
        For Each Table In {"siswa", "nilai", "wali", "syarat", "prestasi"}
            Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM " & Table & " WHERE kode_daftar = 'KD-PSB-0001'"))
            Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM " & Table & " WHERE kode_daftar = 'KD-PSB-0002'"))
        Next
    End Sub

    <Fact>
    Public Sub OnlyAdministratorsMayDelete()
        Register("1001", "Ani")
        Db.Execute("INSERT INTO user (id_user, nama_user, password, user_akses) VALUES ('USR-PSB-0002', 'OPERATOR', 'RAHASIA', 'User Only')")
        ' Yes confirms the log out, and then the non-administrator account logs in.
        Ui.Answers.Enqueue(DialogResult.Yes)
        Ui.Run(Sub() Ui.Forms.Menu_Utama.CmdLogOut.Activate())
        LoginTests.Login("OPERATOR", "RAHASIA")
        Dim f = Open()
        SelectStudent(f, "KD-PSB-0001")
        ' Hapus stays disabled even with a row selected.
        Assert.False(Ui.Run(Function() f.CmdHapus.Enabled))
    End Sub

    ''' <summary>
    ''' Each case leaves FillNew's complete form short of one field, so exactly one warning appears
    ''' and no student row is written. The transfer case turns the transfer option on, so that its
    ''' field is checked at all.
    ''' </summary>
    <Theory>
    <InlineData("tanggal", "Tanggal Lahir Tidak Falid !")>
    <InlineData("alamat", "Harap Mengisi Alamat Siswa !")>
    <InlineData("jurusan", "Harap Memilih Jurusan !")>
    <InlineData("pindahan", "Harap Mengisi Asal SMA Pindahan !")>
    <InlineData("nilai", "Harap Mengisi Nilai MTK !")>
    <InlineData("rata2", "Harap melengkapi data nilai calon siswa !")>
    <InlineData("ibu", "Harap Nama Ibu !")>
    <InlineData("wali", "Harap Mengisi Nama Wali !")>
    Public Sub SimpanStopsAtTheFirstGap(ByVal gap As String, ByVal warning As String)
        Dim f = Open()
        Ui.Run(Sub()
                   FillNew(f, "1001", "Ani", pindahan:=(gap = "pindahan"))
                   Select Case gap
                       Case "tanggal" : f.DateTglLahir.Value = Today
                       Case "alamat" : f.txtAlamatSiswa.Text = ""
                       Case "jurusan" : f.ComboJurusan.SelectedIndex = -1
                       Case "pindahan" : f.txtAsalSMAPindahan.Text = ""
                       ' A score of zero counts as missing.
                       Case "nilai" : f.txt_mtk.Text = "0"
                       ' A non-numeric average is refused even though all five scores are filled.
                       Case "rata2" : f.txt_rata2.Text = "abc"
                       Case "ibu" : f.txt_ibu.Text = ""
                       ' Another guardian is chosen while the guardian tab stays empty.
                       Case "wali" : f.opt_wali_ganti.Checked = True
                   End Select
                   Ui.Shown.Clear()
                   f.CmdSimpan.PerformClick()
               End Sub)
        Assert.Equal({"Peringatan !: " & warning}, Ui.Shown)
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM siswa"))
    End Sub

    <Fact>
    Public Sub GradesAreCheckedAveragedAndCharted()
        Dim f = Open()
        Ui.Run(Sub()
                   f.CmdTambah.PerformClick()
                   f.TabMenu.ActiveTabPage = f.TabNilaiSiswa
                   ' Ui.KeyRefused tells whether a key press is rejected: a letter is, a digit is
                   ' not.
                   Assert.True(Ui.KeyRefused(f.txt_mtk, "a"c))
                   Assert.False(Ui.KeyRefused(f.txt_mtk, "7"c))
                   ' A score over 100 is replaced by "0" and raises the only warning this test
                   ' expects.
                   f.txt_mtk.Text = "120"
                   Assert.Equal("0", f.txt_mtk.Text)
                   f.txt_mtk.Text = "80"
                   f.txt_bi.Text = "75"
                   f.txt_en.Text = "90"
                   f.txt_ipa.Text = "85"
                   f.txt_ips.Text = "78"
                   Assert.Equal("82", f.txt_rata2.Text)
                   ' There is one chart point per score, in the order mtk, bi, en, ipa, ips.
                   Assert.Equal({80.0, 75.0, 90.0, 85.0, 78.0}, f.ChartNilai.Series("Nilai Siswa").Points.Select(Function(p) p.YValue))
                   f.TxtNilaiSeleksi.Text = "70"
                   Assert.Equal("77", f.txtTotalNilai.Text)
                   ' The acceptance tab is enabled after every score has been entered.
                   Assert.True(f.TabPenerimaan.Enabled)
               End Sub)
        Assert.Equal({"Peringatan !: Nilai tidak boleh lebih dari 100 !"}, Ui.Shown)
    End Sub

    <Fact>
    Public Sub TabsFollowTheChoicesMade()
        Register("1001", "Ani")
        Dim f = Ui.Run(Function() Ui.Forms.Pendaftaran)
        Ui.Run(Sub()
                   f.CmdTambah.PerformClick()
                   ' The guardian tab and the condition box each follow their option both ways.
                   f.opt_wali_ganti.Checked = True
                   Assert.True(f.TabWali.Enabled)
                   f.opt_wali_orangtua.Checked = True
                   Assert.False(f.TabWali.Enabled)
                   f.OptTerimaBersyarat.Checked = True
                   Assert.True(f.TxtSyaratDiterima.Enabled)
                   f.OptTerimaSiswa.Checked = True
                   Assert.False(f.TxtSyaratDiterima.Enabled)
                   f.TabMenu.ActiveTabPage = f.TabDataSiswa
                   f.OptSiswaPindahan.PerformClick()
                   Ui.Settle(f.TimerBukaPindahan)
               End Sub)
        Assert.InRange(Ui.Run(Function() f.Panel_Pindahan.Location.X), 510, 515)
        Ui.Run(Sub()
                   f.TabMenu.ActiveTabPage = f.TabSyarat
                   ' With no row selected, both copy commands leave the code boxes empty.
                   f.tabel_siswa.SelectedItems.Clear()
                   f.CopyKeCetakAwalToolStripMenuItem.PerformClick()
                   f.CopyKeCetakAkhirToolStripMenuItem.PerformClick()
                   Assert.Equal("", f.TxtAwalKdDaftar.Text & f.TxtAkhirKdDaftar.Text)
               End Sub)
        SelectStudent(f, "KD-PSB-0001")
        Ui.Run(Sub()
                   f.TabMenu.ActiveTabPage = f.TabSyarat
                   ' The table's context menu is the one holding the copy items.
                   Assert.Same(f.ContextMenuTabel, f.tabel_siswa.ContextMenuStrip)
                   f.CopyKeCetakAwalToolStripMenuItem.PerformClick()
                   f.CopyKeCetakAkhirToolStripMenuItem.PerformClick()
                   ' Copying from a single selected row sets both ends of the range to its code.
                   Assert.Equal("KD-PSB-0001", f.TxtAwalKdDaftar.Text)
                   Assert.Equal("KD-PSB-0001", f.TxtAkhirKdDaftar.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PrestasiListsStudentsWithAchievements()
        Register("1001", "Ani")
        ' The second applicant is registered without an achievement and is absent from the
        ' achievement list. A partial name search then narrows the list to one row.
        Register("1002", "Budi", prestasi:=False)
        Register("1003", "Citra")
        Dim Listed = Function() Ui.Run(Function() String.Join(",", Ui.Forms.Prestasi.TabelPrestasi.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text)))
        Ui.Run(Sub() Ui.Forms.Menu_Utama.CmdPrestasi.Activate())
        Assert.Equal("Ani,Citra", Listed())
        Ui.Run(Sub()
                   Ui.Forms.Prestasi.ComboCari.Text = "Nama"
                   Ui.Forms.Prestasi.TxtCari.Text = "cit"
               End Sub)
        Assert.Equal("Citra", Listed())
    End Sub
End Class
