Imports PKL_Standar

Public Class MenuUtamaTests

    Public Sub New()
        Db.Reset()
    End Sub

    <Fact>
    Public Sub AboutCreditsScroll()
        LoginTests.Login("ADMIN", "ADMIN")
        Dim Start = Ui.Run(Function()
                               Ui.Forms.Menu_Utama.CmdAbout.Activate()
                               Return Ui.Forms.About.Panel_text.Top
                           End Function)
        Threading.Thread.Sleep(500)
        Assert.True(Ui.Run(Function() Ui.Forms.About.Panel_text.Top) < Start)
    End Sub

    <Fact>
    Public Sub ThemesRecolourAndTheSavedOneAppliesAtStart()
        LoginTests.Login("ADMIN", "ADMIN")
        Dim Colour = Function() Ui.Run(Function() Ui.Forms.Menu_Utama.PanelLogin.BackColor)
        Ui.Run(Sub() Ui.Forms.Menu_Utama.TemaVistaBlack.Activate())
        Dim Black = Colour()
        Ui.Run(Sub() Ui.Forms.Menu_Utama.TemaLunaBlue.Activate())
        Dim Blue = Colour()
        Ui.Run(Sub() Ui.Forms.Menu_Utama.TemaSilver.Activate())
        Assert.Equal(3, {Black, Blue, Colour()}.Distinct().Count())
        PKL_Standar.My.MySettings.Default.Tema = "VistaBlack"
        Db.Reset()
        PKL_Standar.My.MySettings.Default.Tema = "VistaBlack"
        LoginTests.Login("ADMIN", "ADMIN")
        Assert.Equal("VistaBlack", Ui.Run(Function() Ui.Forms.Menu_Utama.MainSchemeManager.Global.CurrentTheme))
        Assert.Equal(Black, Colour())
    End Sub

    <Fact>
    Public Sub ConnectionPanelChecksEachFieldThenConnects()
        PKL_Standar.My.MySettings.Default.Panel_Koneksi = True
        Ui.Run(Sub()
                   Dim Main = Ui.Forms.Menu_Utama
                   Main.Show()
                   Assert.True(Main.PanelKoneksi.Visible)
                   Main.txtServerIp.Text = ""
                   Main.CmdSambung.PerformClick()
                   Main.txtServerIp.Text = "localhost"
                   Main.txtUserDatabase.Text = ""
                   Main.CmdSambung.PerformClick()
                   Main.txtUserDatabase.Text = "root"
                   Main.txtNamaDatabase.Text = ""
                   Main.CmdSambung.PerformClick()
                   Main.txtNamaDatabase.Text = Db.Name
                   Main.CmdSambung.PerformClick()
                   Assert.Equal(ConnectionState.Open, MySQL.MySqlConn.State)
                   Assert.False(Main.PanelKoneksi.Visible)
                   Assert.True(Main.PanelLogin.Visible)
                   Main.CmdCancel.PerformClick()
                   Assert.Equal(ConnectionState.Closed, MySQL.MySqlConn.State)
                   Assert.True(Main.PanelKoneksi.Visible)
               End Sub)
        Assert.Equal({"Peringatan !: Harap Isi Server IP !", "Peringatan !: Harap User Name !", "Peringatan !: Harap Isi Nama Database !"}, Ui.Shown)
    End Sub

    <Fact>
    Public Sub LogOutExitAndApplicationButtonAsk()
        LoginTests.Login("ADMIN", "ADMIN")
        Ui.Run(Sub() Ui.Forms.Menu_Utama.CmdPendaftaran.Activate())
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Answers.Enqueue(DialogResult.OK)
        Ui.Answers.Enqueue(DialogResult.Yes)
        Ui.Run(Sub()
                   Dim Main = Ui.Forms.Menu_Utama
                   Main.CmdKeluar.Activate()
                   Main.ApplicationButtonUtama.Activate()
                   Main.CmdLogOut.Activate()
                   Assert.Null(Main.ActiveMdiChild)
                   Assert.True(Main.PanelLogin.Visible)
                   Assert.False(Main.QRibbon_Menu.Enabled)
               End Sub)
        Assert.Equal({"Peringatan !: ADMIN anda yakin ingin keluar ?", "Developer !: " & Ui.Shown(1).Split({": "}, 2, StringSplitOptions.None)(1),
                      "Peringatan !: Yakin ingin Log'Out ADMIN sekarang ?"}, Ui.Shown)
    End Sub
End Class
