Imports PKL_Standar

''' <summary>
''' The schema seeds exactly one user, USR-PSB-0001, shown by the count of 1 after refused saves.
''' The tests build on that row and on the ADMIN login made in the constructor.
''' </summary>
Public Class UserTests

    Public Sub New()
        Db.Reset()
        LoginTests.Login("ADMIN", "ADMIN")
    End Sub

    ''' <summary>
    ''' Opens the screen through the main menu's CmdUser item on the UI thread and returns the
    ''' default User instance.
    ''' </summary>
    Private Shared Function Open() As User
        Return Ui.Run(Function()
                          Ui.Forms.Menu_Utama.CmdUser.Activate()
                          Return Ui.Forms.User
                      End Function)
    End Function

    ''' <summary>
    ''' Must run inside Ui.Run. A Nothing admin leaves both access boxes unchecked, which is how the
    ''' missing-access warning is reached, while a photo is set in every case.
    ''' </summary>
    Private Shared Sub Add(ByVal f As User, ByVal name As String, ByVal password As String, ByVal admin As Boolean?)
        f.CmdTambah.PerformClick()
        f.txt_nama_user.Text = name
        f.txt_password.Text = password
        If admin.HasValue Then
            If admin.Value Then f.Check_admin.Checked = True Else f.Check_user.Checked = True
        End If
        f.BoxFoto.Image = PendaftaranTests.Photo()
        f.CmdSimpan.PerformClick()
    End Sub

    <Fact>
    Public Sub AddedUserLogsInWithoutAdministratorItems()
        Dim f = Open()
        Ui.Run(Sub()
                   f.CmdTambah.PerformClick()
                   ' The next id after the seeded user is USR-PSB-0002.
                   Assert.Equal("USR-PSB-0002", f.txt_id_user.Text)
                   Add(f, "operator", "rahasia", False)
               End Sub)
        Assert.Equal({"Informasi !: User operator tersimpan !"}, Ui.Shown)
        ' The name and password are stored in capitals, and a False admin flag becomes "User
        ' Only".
        Assert.Equal("USR-PSB-0002|OPERATOR|RAHASIA|User Only", Db.Scalar("SELECT CONCAT_WS('|', id_user, nama_user, password, user_akses) FROM user WHERE id_user = 'USR-PSB-0002'"))
        ' Yes confirms the logout.
        Ui.Answers.Enqueue(DialogResult.Yes)
        Ui.Run(Sub() Ui.Forms.Menu_Utama.CmdLogOut.Activate())
        LoginTests.Login("operator", "rahasia")
        Ui.Run(Sub()
                   Dim Main = Ui.Forms.Menu_Utama
                   Assert.False(Main.PanelLogin.Visible)
                   ' After a non-admin login, the settings, user and user-report items stay
                   ' disabled.
                   Assert.False(Main.CmdSeting.Enabled OrElse Main.CmdUser.Enabled OrElse Main.CmdLaporanUser.Enabled)
                   Assert.NotNull(Main.ImageUser.Image)
               End Sub)
    End Sub

    ''' <summary>
    ''' Each case breaks one rule. The last reuses the seeded name in lower case, so the duplicate
    ''' check ignores case.
    ''' </summary>
    <Theory>
    <InlineData("", "x", True, "Peringatan !: Harap Mengisi Nama User !")>
    <InlineData("budi", "", True, "Peringatan !: Harap Mengisi Password !")>
    <InlineData("budi", "x", Nothing, "Peringatan !: Harap Memilih Hak Akses !")>
    <InlineData("admin", "x", False, "Peringatan !: Nama User admin Telah Digunakan Silahkan Gunakan Yang lain !")>
    Public Sub SimpanRefuses(ByVal name As String, ByVal password As String, ByVal admin As Boolean?, ByVal warning As String)
        Dim f = Open()
        Ui.Run(Sub() Add(f, name, password, admin))
        Assert.Equal({warning}, Ui.Shown)
        Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM user"))
    End Sub

    <Fact>
    Public Sub UpdateSearchAndDelete()
        Dim f = Open()
        Ui.Run(Sub()
                   Add(f, "operator", "rahasia", False)
                   Ui.ClickRow(f.tabel_user, "USR-PSB-0002")
                   f.txt_password.Text = "baru"
                   f.CmdUpdate.PerformClick()
                   ' Searching by name with "oper" and then by id with "0001" each leave a single
                   ' row.
                   f.Combo_cari.Text = "User Name"
                   f.txt_cari.Text = "oper"
                   Assert.Equal({"USR-PSB-0002"}, Ui.Rows(f.tabel_user))
                   f.Combo_cari.Text = "Id User"
                   f.txt_cari.Text = "0001"
                   Assert.Equal({"USR-PSB-0001"}, Ui.Rows(f.tabel_user))
                   ' Clearing the search restores every row, so the admin row can be clicked.
                   f.txt_cari.Text = ""
                   Ui.ClickRow(f.tabel_user, "USR-PSB-0001")
                   ' The logged-in user cannot be deleted, so a warning is shown instead of a
                   ' confirmation.
                   f.CmdHapus.PerformClick()
               End Sub)
        Assert.Equal("BARU", Db.Scalar("SELECT password FROM user WHERE id_user = 'USR-PSB-0002'"))
        Assert.Equal("Peringatan !: User ADMIN Sedang Login ! , Tidak Dapat Dihapus !!!", Ui.Shown.Last())
        ' Yes confirms deleting the operator.
        Ui.Answers.Enqueue(DialogResult.Yes)
        Ui.Run(Sub()
                   Ui.ClickRow(f.tabel_user, "USR-PSB-0002")
                   f.CmdHapus.PerformClick()
               End Sub)
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM user WHERE id_user = 'USR-PSB-0002'"))
    End Sub
End Class
