Imports MySql.Data.MySqlClient

''' <summary>
''' Main MDI container. A connection panel and a login panel gate the ribbon, whose commands open
''' one maximized child form at a time, load reports into Laporan and toggle the filter panels that
''' re-run those reports.
''' </summary>
Public Class Menu_Utama
    ''' <summary>
    ''' Turns Enter into Tab so that Enter moves focus to the next control, e.g. from user name to
    ''' password. WParam holds the key code, so Enter compares as 13. The base call still runs
    ''' afterwards, so the original Enter is handled as well.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        Dim Tombol As Integer = msg.WParam.ToInt32
        If Tombol = Keys.Enter Then
            SendKeys.Send("{Tab}")
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
    ''' <summary>
    ''' Closes whichever child is active before a new one is shown. With no child open,
    ''' ActiveMdiChild is Nothing and the empty Catch swallows the NullReferenceException.
    ''' </summary>
    Private Sub Tutup()
        Try
            Me.ActiveMdiChild.Close()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Hides all six filter panels. Each CmdOpsi handler calls this before showing its own panel,
    ''' so only the chosen filter group stays visible.
    ''' </summary>
    Sub TutupFilterRibbon()
        RibbonPanelFilterSiswaAkhir.Visible = False
        RibbonPanelFilterSiswaAwal.Visible = False
        RibbonPanelJurusan.Visible = False
        RibbonPanelFilterSyarat.Visible = False
        RibbonPanelPenerimaan.Visible = False
        RibbonPanelFilterUser.Visible = False
    End Sub
    ''' <summary>
    ''' Fills the jurusan combo from table Jurusan using the shared StrSQL and MySqlConn. It runs at
    ''' each login, so majors added in the meantime appear after the next login.
    ''' </summary>
    Sub IsiComboJurusan()
        Dim CmdTampil As MySqlDataAdapter
        Dim Ds As DataSet
        StrSQL = "select NamaJurusan from Jurusan"
        CmdTampil = New MySqlDataAdapter(StrSQL, MySqlConn)
        Ds = New DataSet
        CmdTampil.Fill(Ds, "jurusan")
        With ComboFilterJurusan
            .DataSource = Ds.Tables("jurusan")
            .ValueMember = "NamaJurusan"
            ' Leaves nothing selected, so the combo text is empty and CmdFilterJurusan treats it
            ' as no filter until a major is picked.
            .SelectedIndex = -1
        End With
        CmdTampil.Dispose()
        Ds.Dispose()
    End Sub
    ''' <summary>
    ''' Login runs in two passes over the non-local MySqlCmd and MySqlDr. The first pass uses the
    ''' name alone to read the role and photo. The second uses name and password to decide whether
    ''' to unlock the ribbon.
    ''' </summary>
    Private Sub CmdLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLogin.Click
        ' Reconnects from the saved settings when the connection is closed, e.g. after a logout
        ' with Panel_Koneksi off.
        If MySqlConn.State = ConnectionState.Closed Then
            DefaultKoneksi()
        End If
        If MySqlConn.State = ConnectionState.Open Then
            Try
                IsiComboJurusan()
                StrSQL = "SELECT user_akses, gambar FROM user WHERE nama_user =@nama"
                MySqlCmd.CommandText = StrSQL
                MySqlCmd.Connection = MySqlConn
                MySqlCmd.Parameters.Clear()
                MySqlCmd.Parameters.AddWithValue("@nama", txtNamaUser.Text)
                MySqlDr = MySqlCmd.ExecuteReader
                If MySqlDr.Read Then
                    ' A NULL user_akses cannot convert to String and throws, ending in the outer
                    ' Catch with the database message.
                    Dim Akses As String = MySqlDr.Item("user_akses")
                    TxtHakAksesUser.Title = Akses
                    ' Only the value "Administrator" enables the three admin-only commands. Any
                    ' other role disables them, and the flag is persisted by My.Settings.Save
                    ' below.
                    If Akses = "Administrator" Then
                        My.Settings.Admin = True
                        CmdSeting.Enabled = True
                        CmdLaporanUser.Enabled = True
                        CmdUser.Enabled = True
                    Else
                        My.Settings.Admin = False
                        CmdSeting.Enabled = False
                        CmdLaporanUser.Enabled = False
                        CmdUser.Enabled = False
                    End If
                    Try
                        ' A NULL or non-binary gambar fails the cast, and bytes that are not a
                        ' readable image make FromStream throw. Both land in the Catch, which
                        ' leaves the user without a photo.
                        Dim pic() As Byte = CType(MySqlDr.Item("gambar"), Byte())             'Ambil data gambar
                        ImageUser.Image = Image.FromStream(New System.IO.MemoryStream(pic))   'Kendalikan byte array foto
                        MySqlCmd.Dispose()
                        MySqlDr.Close()
                    Catch
                        ImageUser.Image = Nothing
                    End Try
                    ' The reader must be closed before the second ExecuteReader, because a MySQL
                    ' connection allows only one open reader at a time.
                    MySqlDr.Close()
                    MySqlCmd.Dispose()
                    My.Settings.Save()
                End If
                StrSQL = "select * from user where nama_user=@nama and password =@password"
                MySqlCmd.CommandText = StrSQL
                MySqlCmd.Connection = MySqlConn
                MySqlCmd.Parameters.Clear()
                MySqlCmd.Parameters.AddWithValue("@nama", txtNamaUser.Text)
                MySqlCmd.Parameters.AddWithValue("@password", txtPasswordUser.Text)
                ' When the name lookup found no row, its reader is still open, so ExecuteReader
                ' throws and the Catch reports an unknown user name. A found name with a wrong
                ' password instead reaches the Else branch.
                Try
                    MySqlDr = MySqlCmd.ExecuteReader
                    ' A returned row means name and password both matched. The login and
                    ' background panels hide, the upper-cased name is shown, and the ribbon
                    ' becomes usable; the ribbon is enabled nowhere else in the login path.
                    If MySqlDr.Read Then
                        PanelLogin.Visible = False
                        PanelBackground.Visible = False
                        TxtInfoNamaUser.Title = txtNamaUser.Text.ToUpper
                        QRibbon_Menu.Enabled = True
                        MySqlDr.Close()
                        MySqlCmd.Dispose()
                    Else
                        MessageBox.Show("Password Anda Tidak Sesuai !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        MySqlDr.Close()
                        MySqlCmd.Dispose()
                    End If
                Catch
                    MessageBox.Show("Nama User anda tidak di temukan !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' MySqlDr here still refers to the first, unclosed reader, so closing it frees
                    ' the connection for the next login attempt.
                    MySqlDr.Close()
                    MySqlCmd.Dispose()
                End Try
            Catch ex As Exception
                MessageBox.Show("Pastikan Database yang anda pilih sesuai ! Error : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            MessageBox.Show("Koneksi Database Gagal Silahkan Periksa Server Database Anda !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Restores the saved theme and prefills the connection fields from settings. Panel_Koneksi
    ''' decides whether the connection panel shows at start.
    ''' </summary>
    Private Sub Menu_Utama_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        MainSchemeManager.Global.CurrentTheme = My.Settings.Tema
        If My.Settings.Panel_Koneksi = True Then
            PanelKoneksi.Visible = True
        Else
            PanelKoneksi.Visible = False
        End If

        TutupFilterRibbon()
        txtServerIp.Text = My.Settings.ServerIpDatabase
        txtUserDatabase.Text = My.Settings.DatabaseUser
        txtPasswordDatabase.Text = My.Settings.DatabasePass
        txtNamaDatabase.Text = My.Settings.NamaDatabase
    End Sub

    ''' <summary>
    ''' Each child-form handler follows the same order: close the active child, attach the form to
    ''' this MDI parent, maximize it, then show it.
    ''' </summary>
    Private Sub CmdUser_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdUser.ItemActivated
        Tutup()
        User.MdiParent = Me
        User.WindowState = FormWindowState.Maximized
        User.Show()
    End Sub

    Private Sub TemaVistaBlack_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles TemaVistaBlack.ItemActivated
        ' Theme changes apply at once but are not written to My.Settings.Tema here, so the next
        ' start applies the saved theme again.
        MainSchemeManager.Global.CurrentTheme = "VistaBlack"
    End Sub

    Private Sub TemaLunaBlue_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles TemaLunaBlue.ItemActivated
        MainSchemeManager.Global.CurrentTheme = "LunaBlue"
    End Sub

    ''' <summary>
    ''' Logout returns to the login panel. With Panel_Koneksi on, the connection stays open so the
    ''' user can log in again without reconnecting. Otherwise it is closed, and the next login
    ''' reopens it through DefaultKoneksi.
    ''' </summary>
    Private Sub CmdLogOut_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdLogOut.ItemActivated
        If MessageBox.Show("Yakin ingin Log'Out " & TxtInfoNamaUser.Title & " sekarang ?", "Peringatan !", _
                      MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            Tutup()
            QRibbon_Menu.Enabled = False
            PanelBackground.Visible = True
            PanelLogin.Visible = True
            ImageUser.Image = Nothing
            If My.Settings.Panel_Koneksi = True Then
                MySqlDr.Close()
            Else
                MySqlConn.Close()
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' End stops the application at once, without raising the forms' closing events.
    ''' </summary>
    Private Sub CmdKeluar_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdKeluar.ItemActivated
        If MessageBox.Show("" & TxtInfoNamaUser.Title & " anda yakin ingin keluar ?", "Peringatan !", _
                       MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            End
        End If
    End Sub

    Private Sub TemaSilver_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles TemaSilver.ItemActivated
        MainSchemeManager.Global.CurrentTheme = "LunaSilver"
    End Sub

    Private Sub CmdSeting_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdSeting.ItemActivated
        Tutup()
        Seting.MdiParent = Me
        Seting.WindowState = FormWindowState.Maximized
        Seting.Show()
    End Sub

    Private Sub CmdAbout_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdAbout.ItemActivated
        Tutup()
        About.MdiParent = Me
        About.WindowState = FormWindowState.Maximized
        About.Show()
    End Sub

    ''' <summary>
    ''' Builds the connection string from the connection panel. Server, user and database name are
    ''' required; an empty password is allowed.
    ''' </summary>
    Private Sub CmdSambung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSambung.Click
        If MySqlConn.State = ConnectionState.Open Then
            MessageBox.Show("Koneksi telah terbuka !", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            If txtServerIp.Text <> "" Then
                If txtUserDatabase.Text <> "" Then
                    If txtNamaDatabase.Text <> "" Then
                        ' Convert Zero Datetime=True makes the connector return DateTime.MinValue
                        ' for zero or invalid date values instead of throwing when they are read.
                        MySqlConn.ConnectionString = _
                           "server=" & txtServerIp.Text & _
                           ";user id=" & txtUserDatabase.Text & _
                           ";password=" & txtPasswordDatabase.Text & _
                           ";database=" & txtNamaDatabase.Text & _
                           " ;Convert Zero Datetime=True"
                        Try
                            MySqlConn.Open()
                            PanelKoneksi.Visible = False
                            PanelLogin.Visible = True
                        Catch ex As Exception
                            ' An OK-only box returns OK when dismissed, so after any connect error
                            ' the XAMPP check below runs.
                            If MessageBox.Show("Gagal Menyambungkan Database : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error) = Windows.Forms.DialogResult.OK Then
                                If My.Settings.TipeDatabase = "XAMPP" Then
                                    If MessageBox.Show("Apache & MySQL error buka XAMPP Control Panel Sekarang ?", "Informasi !", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                                        Try
                                            ' The path is LokasiXAMPP plus the executable name. A
                                            ' wrong folder makes Process.Start throw, and that is
                                            ' reported in a message box.
                                            Process.Start(My.Settings.LokasiXAMPP & "\xampp-control.exe")
                                        Catch ex1 As Exception
                                            MessageBox.Show("Gagal membuka Xampp Control Panel " & ex1.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        End Try
                                    End If
                                End If
                            End If
                        End Try
                    Else
                        MessageBox.Show("Harap Isi Nama Database !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                Else
                    MessageBox.Show("Harap User Name !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Else
                MessageBox.Show("Harap Isi Server IP !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

    Private Sub CmdDaftarSiswa_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdDaftarSiswa.ItemActivated
        ' Shown without MdiParent or Tutup, so this form opens as a separate window and the active
        ' child stays open.
        DaftarSiswa.Show()
    End Sub

    Private Sub CmdStatistik_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdStatistik.ItemActivated
        Tutup()
        Chart.MdiParent = Me
        Chart.WindowState = FormWindowState.Maximized
        Chart.Show()
    End Sub
    
    Private Sub CmdWebsite_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdWebsite.ItemActivated
        ' Opens the address stored in settings with the shell's default handler.
        Process.Start(My.Settings.WebsiteURL)
    End Sub

    Private Sub CmdBackup_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdBackup.ItemActivated
        Tutup()
        Backup.MdiParent = Me
        Backup.WindowState = FormWindowState.Maximized
        Backup.Show()
    End Sub
    
    Private Sub CmdHelp_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdHelp.ItemActivated
        ' Help.pdf is expected beside the executable. Process.Start opens it with the associated
        ' viewer, and a missing file or viewer is reported in the message box.
        Dim FileHelp As String = Application.StartupPath & "\Help.pdf"
        Try
            Process.Start(FileHelp)
        Catch ex As Exception
            MessageBox.Show("Gagal membuka file Help.pdf : " & ex.Message, "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Goes back from login to connection. It closes the connection so CmdSambung can open it with
    ''' new values, and places the connection panel where the login panel was.
    ''' </summary>
    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        MySqlConn.Close()
        PanelLogin.Visible = False
        PanelKoneksi.Location = PanelLogin.Location
        PanelKoneksi.Visible = True
    End Sub

    ''' <summary>
    ''' Report handlers enable CmdFilter and call their Report routine before Show, so Laporan is
    ''' loaded when it appears.
    ''' </summary>
    Private Sub CmdLaporanSiswa_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdLaporanSiswa.ItemActivated
        Tutup()
        CmdFilter.Enabled = True
        Laporan.MdiParent = Me
        Laporan.WindowState = FormWindowState.Maximized
        ReportSiswa()
        Laporan.Show()
    End Sub

    Private Sub CmdLaporanWali_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdLaporanWali.ItemActivated
        Tutup()
        CmdFilter.Enabled = True
        Laporan.MdiParent = Me
        Laporan.WindowState = FormWindowState.Maximized
        ReportWali()
        ' Marks the loaded report as the wali report, so the jurusan filter runs
        ' FilterJurusanReportWali instead of the student variant.
        My.Settings.FilterReportWali = True
        Laporan.Show()
    End Sub

    Private Sub CmdLaporanUser_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdLaporanUser.ItemActivated
        Tutup()
        CmdFilter.Enabled = True
        Laporan.MdiParent = Me
        Laporan.WindowState = FormWindowState.Maximized
        ReportUser()
        Laporan.Show()
    End Sub

    ''' <summary>
    ''' Both date pickers call the same filter, so changing either date re-filters the student
    ''' report.
    ''' </summary>
    Private Sub DateTimeAwalDaftar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimeAwalDaftar.ValueChanged
        FilterTglReportSiswa()
    End Sub

    Private Sub DateTimeTglAkhir_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimeTglAkhir.ValueChanged
        FilterTglReportSiswa()
    End Sub

    Private Sub CheckBoxLengkap_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLengkap.CheckedChanged
        ' And binds tighter than Or, so this reads (neither checked) Or (both checked). For
        ' example, only Lengkap checked gives False Or False and runs the filter, while both
        ' checked reloads the full report.
        If CheckBoxLengkap.Checked = False And CheckBoxBelumLengkap.Checked = False Or CheckBoxLengkap.Checked = True And CheckBoxBelumLengkap.Checked = True Then
            ReportSiswa()
        Else
            FilterSyaratLengkapReportSiswa()
        End If
    End Sub

    Private Sub CheckBoxBelumLengkap_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBelumLengkap.CheckedChanged
        If CheckBoxLengkap.Checked = False And CheckBoxBelumLengkap.Checked = False Or CheckBoxLengkap.Checked = True And CheckBoxBelumLengkap.Checked = True Then
            ReportSiswa()
        Else
            FilterSyaratLengkapReportSiswa()
        End If
    End Sub

    ''' <summary>
    ''' Neither or both checked reloads the full report. Only BelumDiTerima checked runs the
    ''' rejection filter, and only Diterima checked falls to the Else and runs the acceptance
    ''' filter.
    ''' </summary>
    Private Sub CheckBoxDiterima_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDiterima.CheckedChanged
        If CheckBoxDiterima.Checked = False And CheckBoxBelumDiTerima.Checked = False Or CheckBoxDiterima.Checked = True And CheckBoxBelumDiTerima.Checked = True Then
            ReportSiswa()
        ElseIf CheckBoxDiterima.Checked = False And CheckBoxBelumDiTerima.Checked = True Then
            FilterTolakPenerimaanReportSiswa()
        Else
            FilterTerimaPenerimaanReportSiswa()
        End If
    End Sub

    ''' <summary>
    ''' Same decision as the Diterima handler, so the result depends only on the two boxes' states,
    ''' not on which one was clicked.
    ''' </summary>
    Private Sub CheckBoxBelumDiTerima_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBelumDiTerima.CheckedChanged
        If CheckBoxDiterima.Checked = False And CheckBoxBelumDiTerima.Checked = False Or CheckBoxDiterima.Checked = True And CheckBoxBelumDiTerima.Checked = True Then
            ReportSiswa()
        ElseIf CheckBoxDiterima.Checked = False And CheckBoxBelumDiTerima.Checked = True Then
            FilterTolakPenerimaanReportSiswa()
        Else
            FilterTerimaPenerimaanReportSiswa()
        End If
    End Sub

    ''' <summary>
    ''' FilterReportWali picks which report the major filter targets. An empty combo text reloads
    ''' that report unfiltered.
    ''' </summary>
    Private Sub CmdFilterJurusan_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdFilterJurusan.ItemActivated
        If My.Settings.FilterReportWali = True Then
            If ComboFilterJurusan.Text = "" Then
                ReportWali()
            Else
                FilterJurusanReportWali()
            End If
        Else
            If ComboFilterJurusan.Text = "" Then
                ReportSiswa()
            Else
                FilterJurusanReportSiswa()
            End If
        End If
    End Sub

    ''' <summary>
    ''' As with the other checkbox pairs, exactly one checked box runs FilterReportUser, while
    ''' neither or both reloads the full user report.
    ''' </summary>
    Private Sub CheckAdministrator_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAdministrator.CheckedChanged
        If CheckAdministrator.Checked = True And CheckUserOnly.Checked = True Or CheckAdministrator.Checked = False And CheckUserOnly.Checked = False Then
            ReportUser()
        Else
            FilterReportUser()
        End If
    End Sub

    Private Sub CheckUserOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckUserOnly.CheckedChanged
        If CheckAdministrator.Checked = True And CheckUserOnly.Checked = True Or CheckAdministrator.Checked = False And CheckUserOnly.Checked = False Then
            ReportUser()
        Else
            FilterReportUser()
        End If
    End Sub

    Private Sub CmdOpsiFilterJurusan_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdOpsiFilterJurusan.ItemActivated
        TutupFilterRibbon()
        RibbonPanelJurusan.Visible = True
    End Sub

    Private Sub CmdOpsiFilterKelengkapan_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdOpsiFilterKelengkapan.ItemActivated
        TutupFilterRibbon()
        RibbonPanelFilterSyarat.Visible = True
    End Sub

    ''' <summary>
    ''' The date filter uses two panels, so both date panels are shown after the others are hidden.
    ''' </summary>
    Private Sub CmdOpsiFilterTgl_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdOpsiFilterTgl.ItemActivated
        TutupFilterRibbon()
        RibbonPanelFilterSiswaAkhir.Visible = True
        RibbonPanelFilterSiswaAwal.Visible = True
    End Sub

    Private Sub CmdOptFilterPenerimaan_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdOptFilterPenerimaan.ItemActivated
        TutupFilterRibbon()
        RibbonPanelPenerimaan.Visible = True
    End Sub

    Private Sub CmdOpsiFilterAkses_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdOpsiFilterAkses.ItemActivated
        TutupFilterRibbon()
        RibbonPanelFilterUser.Visible = True
    End Sub

    Private Sub CmdPendaftaran_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdPendaftaran.ItemActivated
        Tutup()
        ' Same steps as the other child forms, except that the window state is set before the form
        ' is attached to this parent.
        Pendaftaran.WindowState = FormWindowState.Maximized
        Pendaftaran.MdiParent = Me
        Pendaftaran.Show()
    End Sub

    Private Sub CmdPrestasi_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdPrestasi.ItemActivated
        Tutup()
        Prestasi.MdiParent = Me
        Prestasi.WindowState = FormWindowState.Maximized
        Prestasi.Show()
    End Sub

    Private Sub ApplicationButtonUtama_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles ApplicationButtonUtama.ItemActivated
        MessageBox.Show("PSB.Net 4 By Ralsalor Veltator !", "Developer !", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Same as CmdHelp: opens Help.pdf from the startup folder and reports any failure.
    ''' </summary>
    Private Sub LaunchBantuan_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles LaunchBantuan.ItemActivated
        Dim FileHelp As String = Application.StartupPath & "\Help.pdf"
        Try

            Process.Start(FileHelp)
        Catch ex As Exception
            MessageBox.Show("Gagal membuka file Help.pdf : " & ex.Message, "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LaunchUpdate_ItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles LaunchUpdate.ItemActivated
        ' Passes a fixed address to the shell, which opens it with the default handler.
        Process.Start("http://psb-update.example")
    End Sub
End Class
