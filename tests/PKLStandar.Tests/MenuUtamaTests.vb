Imports PKL_Standar

Public Class MenuUtamaTests

    Public Sub New()
        Db.Reset()
    End Sub

    <Fact>
    Public Sub AboutCreditsScroll()
        LoginTests.Login("ADMIN", "ADMIN")
        ' The credits panel's Top is read right after About opens and again half a second later; a
        ' smaller value means the panel moved upward.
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
        ' Each theme is told apart by the login panel's background colour, and the three colours
        ' must all differ.
        Dim Colour = Function() Ui.Run(Function() Ui.Forms.Menu_Utama.PanelLogin.BackColor)
        Ui.Run(Sub() Ui.Forms.Menu_Utama.TemaVistaBlack.Activate())
        Dim Black = Colour()
        Ui.Run(Sub() Ui.Forms.Menu_Utama.TemaLunaBlue.Activate())
        Dim Blue = Colour()
        Ui.Run(Sub() Ui.Forms.Menu_Utama.TemaSilver.Activate())
        Assert.Equal(3, {Black, Blue, Colour()}.Distinct().Count())
        ' The saved theme is assigned both before and after Db.Reset, so it is in place when the
        ' next login starts the main window.
        PKL_Standar.My.MySettings.Default.Tema = "VistaBlack"
        Db.Reset()
        PKL_Standar.My.MySettings.Default.Tema = "VistaBlack"
        LoginTests.Login("ADMIN", "ADMIN")
        Assert.Equal("VistaBlack", Ui.Run(Function() Ui.Forms.Menu_Utama.MainSchemeManager.Global.CurrentTheme))
        ' The window applies the saved theme at start, and the colour matches the one VistaBlack
        ' gave earlier.
        Assert.Equal(Black, Colour())
    End Sub

    <Fact>
    Public Sub ConnectionPanelChecksEachFieldThenConnects()
        ' This setting makes the main window open at the connection panel instead of going
        ' straight to login.
        PKL_Standar.My.MySettings.Default.Panel_Koneksi = True
        Ui.Run(Sub()
                   Dim Main = Ui.Forms.Menu_Utama
                   Main.Show()
                   Assert.True(Main.PanelKoneksi.Visible)
                   ' Each click comes after blanking one field and refilling the previous one. The
                   ' three warnings therefore come from three separate checks, in the order
                   ' server, user, database.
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
                   ' Cancel closes the connection and returns to the connection panel.
                   Main.CmdCancel.PerformClick()
                   Assert.Equal(ConnectionState.Closed, MySQL.MySqlConn.State)
                   Assert.True(Main.PanelKoneksi.Visible)
               End Sub)
        Assert.Equal({"Peringatan !: Harap Isi Server IP !", "Peringatan !: Harap User Name !", "Peringatan !: Harap Isi Nama Database !"}, Ui.Shown)
    End Sub

    ''' <summary>Activates a ribbon item and returns what the desktop's opener (xdg-open) handed to $BROWSER.</summary>
    Private Shared Function Opened(ByVal activate As Action(Of Menu_Utama)) As String
        ' BROWSER is set to a shell script that writes its first argument to a .part file and then
        ' renames it, so the poll below never reads a half-written file.
        Dim Handed As String = IO.Path.Combine(IO.Path.GetTempPath(), "opener-handed.txt")
        Dim Script As String = IO.Path.Combine(IO.Path.GetTempPath(), "opener.sh")
        ' Any earlier file is deleted first, so only this activation can make it appear.
        IO.File.Delete(Handed)
        IO.File.WriteAllText(Script, "echo ""$1"" > " & Handed & ".part && mv " & Handed & ".part " & Handed & vbLf)
        Environment.SetEnvironmentVariable("BROWSER", "sh " & Script)
        LoginTests.Login("ADMIN", "ADMIN")
        Ui.Run(Sub() activate(Ui.Forms.Menu_Utama))
        ' The loop polls every 100 ms for up to 20 seconds. If the file never appears, ReadAllText
        ' throws and the test fails.
        Dim Deadline As Date = Now.AddSeconds(20)
        Do Until IO.File.Exists(Handed) OrElse Now > Deadline
            Threading.Thread.Sleep(100)
        Loop
        Assert.Empty(Ui.Shown)
        ' Trim removes the newline that echo writes.
        Return IO.File.ReadAllText(Handed).Trim()
    End Function

    <Fact>
    Public Sub HelpHandsHelpPdfToTheOpener()
        ' Under the test host the program's folder is the host's, so Help.pdf is put beside it for this test.
        Dim Beside As String = IO.Path.Combine(Application.StartupPath, "Help.pdf")
        ' The file is copied with overwrite on, and deleted in Finally whether or not the
        ' assertion passes.
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Help.pdf"), Beside, True)
        Try
            Assert.Equal(Beside, Opened(Sub(m) m.CmdHelp.Activate()))
        Finally
            IO.File.Delete(Beside)
        End Try
    End Sub

    <Fact>
    Public Sub KunjungiWebsiteHandsTheSavedAddressToTheOpener()
        PKL_Standar.My.MySettings.Default.WebsiteURL = "http://sekolah.example/psb"
        Assert.Equal("http://sekolah.example/psb", Opened(Sub(m) m.CmdWebsite.Activate()))
    End Sub

    <Fact>
    Public Sub UpdateHandsItsAddressToTheOpener()
        Assert.Equal("http://psb-update.example", Opened(Sub(m) m.LaunchUpdate.Activate()))
    End Sub

    <Fact>
    Public Sub LogOutExitAndApplicationButtonAsk()
        LoginTests.Login("ADMIN", "ADMIN")
        Ui.Run(Sub() Ui.Forms.Menu_Utama.CmdPendaftaran.Activate())
        ' Answers are consumed in call order: No keeps the program open after Keluar, OK closes
        ' the application button's developer message, and Yes confirms log out.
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
        ' The developer message's text is taken from Ui.Shown itself, so only its title is fixed.
        Assert.Equal({"Peringatan !: ADMIN anda yakin ingin keluar ?", "Developer !: " & Ui.Shown(1).Split({": "}, 2, StringSplitOptions.None)(1),
                      "Peringatan !: Yakin ingin Log'Out ADMIN sekarang ?"}, Ui.Shown)
    End Sub
End Class
