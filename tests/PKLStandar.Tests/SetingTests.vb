Imports PKL_Standar

''' <summary>
''' Every test in this class drives the Seting form on the UI thread of Ui. It then checks what the
''' form wrote to the database, to the program settings and to the message boxes recorded in
''' Ui.Shown.
''' </summary>
Public Class SetingTests

    ''' <summary>
    ''' Runs before every test, so each test starts from a freshly loaded schema, default settings,
    ''' no leftover forms or messages, and an ADMIN login.
    ''' </summary>
    Public Sub New()
        Db.Reset()
        LoginTests.Login("ADMIN", "ADMIN")
    End Sub

    ''' <summary>
    ''' Activates the main menu's CmdSeting item on the UI thread, as a user opening the screen
    ''' would, and returns the default Seting instance.
    ''' </summary>
    Private Shared Function Open() As Seting
        Return Ui.Run(Function()
                          Ui.Forms.Menu_Utama.CmdSeting.Activate()
                          Return Ui.Forms.Seting
                      End Function)
    End Function

    ''' <summary>
    ''' Touches form controls directly, so it must be called inside Ui.Run. It switches to the
    ''' majors tab, starts a new record, fills in the name and saves.
    ''' </summary>
    Private Shared Sub AddMajor(ByVal f As Seting, ByVal name As String)
        f.TabSeting.ActiveTabPage = f.TabPageJurusan
        f.CmdTambah.PerformClick()
        f.txt_NamaJurusan.Text = name
        f.CmdSimpan.PerformClick()
    End Sub

    <Fact>
    Public Sub MajorsAreNumberedAddedAndRenamed()
        Dim f = Open()
        Ui.Run(Sub()
                   f.TabSeting.ActiveTabPage = f.TabPageJurusan
                   f.CmdTambah.PerformClick()
                   ' With an empty jurusan table, the first generated id is JRS-0001.
                   Assert.Equal("JRS-0001", f.txt_IdJurusan.Text)
                   AddMajor(f, "IPA")
                   AddMajor(f, "IPS")
                   ' The repeated name is refused with the warning checked below, so only JRS-0001
                   ' and JRS-0002 exist.
                   AddMajor(f, "IPA")
                   Assert.Equal("JRS-0001", f.txt_IdJurusan.Text)
                   ' Selecting the row loads it into the fields, so Update renames JRS-0002 from
                   ' IPS to Bahasa.
                   Ui.ClickRow(f.TabelJurusan, "JRS-0002")
                   f.txt_NamaJurusan.Text = "Bahasa"
                   f.CmdUpdate.PerformClick()
                   Assert.Equal({"JRS-0001", "JRS-0002"}, Ui.Rows(f.TabelJurusan))
               End Sub)
        Assert.Equal({"Informasi !: Data Jurusan IPA berhasil tersimpan !", "Informasi !: Data Jurusan IPS berhasil tersimpan !",
                      "Peringatan !: Nama Jurusan IPA Telah Terdaftar !", "Informasi !: Data Jurusan Bahasa berhasil di ubah !"}, Ui.Shown)
        ' The names come back as IPA,BAHASA, so the typed "Bahasa" was stored in capitals.
        Assert.Equal("IPA,BAHASA", Db.Scalar("SELECT GROUP_CONCAT(NamaJurusan ORDER BY IdJurusan) FROM jurusan"))
        Ui.Run(Sub()
                   ' Setting the column and the text filters the list, and lower-case "bah" still
                   ' matches BAHASA.
                   f.ComboCariJurusan.Text = "Nama Jurusan"
                   f.TxtCariJurusan.Text = "bah"
               End Sub)
        Assert.Equal({"JRS-0002"}, Ui.Run(Function() Ui.Rows(f.TabelJurusan)))
    End Sub

    <Fact>
    Public Sub DeletingAMajorDeletesItsStudents()
        Dim f = Open()
        Ui.Run(Sub()
                   AddMajor(f, "IPA")
                   AddMajor(f, "IPS")
               End Sub)
        PendaftaranTests.Register("1001", "Ani")
        ' Seting is fetched again after the registration, so the rows are clicked on the current
        ' default instance.
        f = Open()
        ' The queued Yes answers the delete confirmation.
        Ui.Answers.Enqueue(DialogResult.Yes)
        Ui.Run(Sub()
                   f.TabSeting.ActiveTabPage = f.TabPageJurusan
                   Ui.ClickRow(f.TabelJurusan, "JRS-0001")
                   f.CmdHapus.PerformClick()
               End Sub)
        Assert.Equal("IPS", Db.Scalar("SELECT GROUP_CONCAT(NamaJurusan) FROM jurusan"))
        ' Each dependent table must be empty afterwards, not only the student table.
        For Each Table In {"siswa", "nilai", "wali", "syarat", "prestasi"}
            Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM " & Table))
        Next
    End Sub

    <Fact>
    Public Sub SettingsAreSavedAndSurviveARestart()
        Dim f = Open()
        ' Two Yes answers are queued: one for the past-year warning raised when the year box is
        ' left, one for the save confirmation.
        Ui.Answers.Enqueue(DialogResult.Yes)
        Ui.Answers.Enqueue(DialogResult.Yes)
        Ui.Run(Sub()
                   f.TabSeting.ActiveTabPage = f.TabPageSeting
                   f.txtTahunAjaran.Text = "2011"
                   ' The year is checked on LostFocus, so Leave is what raises the past-year
                   ' warning.
                   Ui.Leave(f.txtTahunAjaran)
                   f.TxtPersenUjian.Text = "70"
                   ' The two percentages are complementary: typing 70 for the exam gives 100 − 70
                   ' = 30 for selection.
                   Assert.Equal("30", f.txtPersenSeleksi.Text)
                   f.txtWebsiteUrl.Text = "http://sekolah.example/"
                   f.OptVistaBlack.Checked = True
                   f.CmdSimpanSeting.PerformClick()
               End Sub)
        Assert.Equal({"Peringatan !: Tahun 2011 yang anda pilih telah lewat yakin ingin menggunakan nya ?", "Konfirmasi !: Simpan perubahan seting ?"}, Ui.Shown)
        ' Saving applies the chosen theme to the main menu's scheme manager at once.
        Assert.Equal("VistaBlack", Ui.Run(Function() Ui.Forms.Menu_Utama.MainSchemeManager.Global.CurrentTheme))
        ' Reload rereads the stored settings, so the asserts below see persisted values rather
        ' than in-memory ones.
        PKL_Standar.My.MySettings.Default.Reload()
        Assert.Equal({"VistaBlack", "http://sekolah.example/", "30", "2011"},
                     {PKL_Standar.My.MySettings.Default.Tema, PKL_Standar.My.MySettings.Default.WebsiteURL, PKL_Standar.My.MySettings.Default.PersenSeleksi, PKL_Standar.My.MySettings.Default.Tahun})
        ' PersenUjian is compared as the number 70, while the other four settings are compared as
        ' text.
        Assert.Equal(70, PKL_Standar.My.MySettings.Default.PersenUjian)
    End Sub

    <Fact>
    Public Sub TestKoneksiOpensTheTypedConnection()
        Dim f = Open()
        Ui.Answers.Enqueue(DialogResult.Yes)
        Ui.Run(Sub()
                   f.TabSeting.ActiveTabPage = f.TabPageSeting
                   ' The mysql database exists on any MySQL server, so the test succeeds, and the
                   ' queued Yes makes the program's shared connection switch to it.
                   f.txtNamaDatabase.Text = "mysql"
                   f.CmdTestKoneksi.PerformClick()
                   Assert.Equal("mysql", MySQL.MySqlConn.Database)
               End Sub)
        Assert.Equal({"Informasi: Koneksi berhasil ! Gunakan sekarang ?"}, Ui.Shown)
    End Sub

    <Fact>
    Public Sub AFailedTestKoneksiGoesBackToTheSavedConnection()
        Dim f = Open()
        Ui.Run(Sub()
                   f.TabSeting.ActiveTabPage = f.TabPageSeting
                   ' A wrong password makes the test fail; the shared connection must then be open
                   ' again on pendaftaran.
                   f.txtDatabasePass.Text = "salah"
                   f.CmdTestKoneksi.PerformClick()
                   Assert.Equal(ConnectionState.Open, MySQL.MySqlConn.State)
                   Assert.Equal("pendaftaran", MySQL.MySqlConn.Database)
               End Sub)
        ' Only the start of the warning is compared, because the driver's error text follows the
        ' colon.
        Assert.StartsWith("Peringatan !: Gagal Menyambungkan Database : ", Assert.Single(Ui.Shown))
    End Sub

    <Fact>
    Public Sub SchoolInfoIsSavedAndLoadedBack()
        Dim f = Open()
        Ui.Run(Sub()
                   f.TabSeting.ActiveTabPage = f.TabInfoSekolah
                   f.TxtKapalaSekolah.Text = "Drs. Sutrisno"
                   f.TxtKetuaPanitia.Text = "Bu Ratna"
                   f.TxtBiayaPendaftaran.Text = "2500"
                   ' The spelled-out fee can contain extra spaces, so Words normalizes it before
                   ' comparing.
                   Assert.Equal("Dua Ribu Lima Ratus Rupiah", Words(f.TxtBiayaTerbilang.Text))
                   f.PictureBoxLogoSekolah.Image = PendaftaranTests.Photo()
                   f.CmdSimpanInfo.PerformClick()
                   ' Closing and reopening makes the form load its fields and logo from storage
                   ' rather than keep the typed values.
                   f.Close()
               End Sub)
        f = Open()
        Ui.Run(Sub()
                   Assert.Equal({"Drs. Sutrisno", "Bu Ratna", "2500"}, {f.TxtKapalaSekolah.Text, f.TxtKetuaPanitia.Text, f.TxtBiayaPendaftaran.Text})
                   Assert.Equal(New Size(40, 50), f.PictureBoxLogoSekolah.Image.Size)
               End Sub)
        Assert.Equal({"Informasi !: Data informasi sekolah berhasil di simpan !"}, Ui.Shown)
    End Sub

    ''' <summary>
    ''' Splits on spaces, drops empty pieces and rejoins with single spaces, so "Dua  Ribu " becomes
    ''' "Dua Ribu".
    ''' </summary>
    Private Shared Function Words(ByVal text As String) As String
        Return String.Join(" ", text.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
    End Function

    ''' <summary>
    ''' The cases cover units, the teens (11 and 15), the "Se-" forms for one hundred and one
    ''' thousand, and thousands, millions and billions.
    ''' </summary>
    <Theory>
    <InlineData(7, "Tujuh")>
    <InlineData(11, "Sebelas")>
    <InlineData(15, "Lima Belas")>
    <InlineData(45, "Empat Puluh Lima")>
    <InlineData(150, "Seratus Lima Puluh")>
    <InlineData(999, "Sembilan Ratus Sembilan Puluh Sembilan")>
    <InlineData(1500, "Seribu Lima Ratus")>
    <InlineData(250000, "Dua Ratus Lima Puluh Ribu")>
    <InlineData(1250000, "Satu Juta Dua Ratus Lima Puluh Ribu")>
    <InlineData(2000000000, "Dua Milyar")>
    Public Sub FeeInWords(ByVal fee As Double, ByVal words As String)
        Assert.Equal(words, Ui.Run(Function() SetingTests.Words(Ui.Forms.Seting.NomorKeKata(fee))))
    End Sub
End Class
