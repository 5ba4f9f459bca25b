''' <summary>
''' Login tests drive the main window's login panel through the shared Login helper, which other
''' test classes also call to start a session. Each test starts from a reset database. A correct
''' administrator login hides the panel, enables the ribbon and its administrator commands, and
''' shows the user's name and access level. A wrong password leaves the panel visible and the ribbon
''' disabled, with exactly one warning.
''' </summary>
Public Class LoginTests

    Public Sub New()
        Db.Reset()
    End Sub

    ''' <summary>Types a user and password into the login panel and presses Masuk.</summary>
    Public Shared Sub Login(ByVal user As String, ByVal password As String)
        Ui.Run(Sub()
                   Dim Main = Ui.Forms.Menu_Utama
                   Main.Show()
                   Main.txtNamaUser.Text = user
                   Main.txtPasswordUser.Text = password
                   Main.CmdLogin.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub AdministratorLogsInWithAccessShown()
        Login("ADMIN", "ADMIN")
        Ui.Run(Sub()
                   Dim Main = Ui.Forms.Menu_Utama
                   Assert.False(Main.PanelLogin.Visible)
                   Assert.True(Main.QRibbon_Menu.Enabled)
                   Assert.True(Main.CmdSeting.Enabled AndAlso Main.CmdUser.Enabled AndAlso Main.CmdLaporanUser.Enabled)
                   Assert.Equal("ADMIN", Main.TxtInfoNamaUser.Title)
                   Assert.Equal("Administrator", Main.TxtHakAksesUser.Title)
               End Sub)
        ' A successful login raises no message at all.
        Assert.Empty(Ui.Shown)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Login("ADMIN", "salah")
        Assert.Equal({"Peringatan !: Password Anda Tidak Sesuai !"}, Ui.Shown)
        Ui.Run(Sub()
                   Assert.True(Ui.Forms.Menu_Utama.PanelLogin.Visible)
                   Assert.False(Ui.Forms.Menu_Utama.QRibbon_Menu.Enabled)
               End Sub)
    End Sub
End Class
