Imports PKL_Standar

''' <summary>
''' Each report test starts from the same two registered applicants, opens one report through the
''' main window's ribbon, and compares one column of the rows the report viewer shows.
''' </summary>
Public Class LaporanTests

    ''' <summary>
    ''' The second applicant differs from the first in ways the filters can split on: major IPS, all
    ''' five scores 95, the KK copy, SKHUN and photo boxes ticked, and the rejection option chosen.
    ''' </summary>
    Public Sub New()
        Db.Reset()
        Db.Execute("INSERT INTO jurusan VALUES ('JRS-0001', 'IPA'), ('JRS-0002', 'IPS')")
        LoginTests.Login("ADMIN", "ADMIN")
        PendaftaranTests.Register("1001", "Ani")
        PendaftaranTests.Register("1002", "Budi", ubah:=Sub(f)
                                                            f.ComboJurusan.Text = "IPS"
                                                            For Each Box In {f.txt_mtk, f.txt_bi, f.txt_en, f.txt_ipa, f.txt_ips}
                                                                Box.Text = "95"
                                                            Next
                                                            f.CheckCopyKK.Checked = True
                                                            f.CheckSKHUN.Checked = True
                                                            f.CheckFoto.Checked = True
                                                            f.OptTolakSiswa.Checked = True
                                                        End Sub)
        ' Clearing drops the two save confirmations, so a test that checks Ui.Shown sees only its
        ' own messages.
        Ui.Shown.Clear()
    End Sub

    ''' <summary>One column of the rows the report viewer shows, and what it shows above them.</summary>
    Private Shared Function Report(ByVal field As String) As String
        ' Single throws, failing the test, if the viewer holds no grid or several, or no label or
        ' several. Values X and Y under an empty header give "|X,Y", and no rows give just the
        ' header and the bar.
        Return Ui.Run(Function()
                          Dim Viewer = Ui.Forms.Laporan.ReportViewerLaporan
                          Dim Rows = DirectCast(Viewer.Controls.OfType(Of DataGridView)().Single().DataSource, DataTable)
                          Dim Header = Viewer.Controls.OfType(Of Label)().Single().Text
                          Return Header & "|" & String.Join(",", Rows.Rows.Cast(Of DataRow)().Select(Function(r) r(field).ToString()))
                      End Function)
    End Function

    ''' <summary>
    ''' Both applicants were registered today, so the range ending five days ago yields none and
    ''' today's range yields both. The other cases split them by the changes the constructor made to
    ''' the second applicant.
    ''' </summary>
    <Theory>
    <InlineData("semua", "Ani,Budi")>
    <InlineData("tanggal lalu", "")>
    <InlineData("tanggal hari ini", "Ani,Budi")>
    <InlineData("jurusan", "Budi")>
    <InlineData("lengkap", "Budi")>
    <InlineData("belum lengkap", "Ani")>
    <InlineData("diterima", "Ani")>
    <InlineData("belum diterima", "Budi")>
    Public Sub LaporanSiswaAndItsFilters(ByVal filter As String, ByVal names As String)
        Ui.Run(Sub()
                   Dim Main = Ui.Forms.Menu_Utama
                   Main.CmdLaporanSiswa.Activate()
                   ' The student report offers the date and completeness filters but not the
                   ' access filter, which the user report shows instead.
                   Assert.True(Main.CmdOpsiFilterTgl.Visible AndAlso Main.CmdOpsiFilterKelengkapan.Visible AndAlso Not Main.CmdOpsiFilterAkses.Visible)
                   Select Case filter
                       Case "tanggal lalu", "tanggal hari ini"
                           Main.CmdOpsiFilterTgl.Activate()
                           Assert.True(Main.RibbonPanelFilterSiswaAwal.Visible)
                           Main.DateTimeAwalDaftar.Value = If(filter = "tanggal lalu", Today.AddDays(-10), Today)
                           Main.DateTimeTglAkhir.Value = If(filter = "tanggal lalu", Today.AddDays(-5), Today)
                       Case "jurusan"
                           Main.CmdOpsiFilterJurusan.Activate()
                           Main.ComboFilterJurusan.Text = "IPS"
                           Main.CmdFilterJurusan.Activate()
                       ' These four boxes take effect as soon as they are checked; no command is
                       ' activated after them.
                       Case "lengkap" : Main.CheckBoxLengkap.Checked = True
                       Case "belum lengkap" : Main.CheckBoxBelumLengkap.Checked = True
                       Case "diterima" : Main.CheckBoxDiterima.Checked = True
                       Case "belum diterima" : Main.CheckBoxBelumDiTerima.Checked = True
                   End Select
               End Sub)
        ' The student report's header is empty, so the expected string starts with the bar.
        Assert.Equal("|" & names, Report("nama"))
    End Sub

    <Fact>
    Public Sub LaporanWaliAndItsMajorFilter()
        Ui.Run(Sub() Ui.Forms.Menu_Utama.CmdLaporanWali.Activate())
        ' FillNew names each father "Ayah" plus the applicant's name, so both rows appear in
        ' registration order.
        Assert.Equal("|Ayah Ani,Ayah Budi", Report("nama_ayah"))
        Ui.Run(Sub()
                   Dim Main = Ui.Forms.Menu_Utama
                   Assert.True(Main.CmdOpsiFilterJurusan.Visible AndAlso Not Main.CmdOpsiFilterTgl.Visible)
                   Main.ComboFilterJurusan.Text = "IPA"
                   Main.CmdFilterJurusan.Activate()
               End Sub)
        ' Only the first applicant kept FillNew's IPA major.
        Assert.Equal("|Ayah Ani", Report("nama_ayah"))
    End Sub

    <Fact>
    Public Sub LaporanUserAndItsAccessFilter()
        ' A second account with "User Only" access gives the access filter two kinds of user to
        ' separate.
        Db.Execute("INSERT INTO user (id_user, nama_user, password, user_akses) VALUES ('USR-PSB-0002', 'KASIR', 'KASIR', 'User Only')")
        Ui.Run(Sub() Ui.Forms.Menu_Utama.CmdLaporanUser.Activate())
        Assert.Equal("|ADMIN,KASIR", Report("nama_user"))
        Ui.Run(Sub()
                   Assert.True(Ui.Forms.Menu_Utama.CmdOpsiFilterAkses.Visible)
                   Ui.Forms.Menu_Utama.CheckUserOnly.Checked = True
               End Sub)
        Assert.Equal("|KASIR", Report("nama_user"))
        ' With Administrator checked as well as User Only, both accounts are listed again.
        Ui.Run(Sub() Ui.Forms.Menu_Utama.CheckAdministrator.Checked = True)
        Assert.Equal("|ADMIN,KASIR", Report("nama_user"))
    End Sub

    <Fact>
    Public Sub ReceiptAndExamCardCoverTheCodeRange()
        ' The fee, its amount in words and the committee chair's name are set in table other. Each
        ' receipt row is expected to repeat all three after the applicant's name.
        Db.Execute("UPDATE other SET BiayaPendaftaran = 2500, BiayaTerbilang = 'Dua Ribu Lima Ratus Rupiah', NamaKetuaPanitia = 'Bu Ratna'")
        Dim f = Ui.Run(Function() Ui.Forms.Pendaftaran)
        Ui.Run(Sub()
                   f.TabMenu.ActiveTabPage = f.TabSyarat
                   ' The context menu copies the selected row's code into the start box or the end
                   ' box, giving the range 0001 to 0002.
                   Ui.ClickRow(f.tabel_siswa, "KD-PSB-0001")
                   f.CopyKeCetakAwalToolStripMenuItem.PerformClick()
                   Ui.ClickRow(f.tabel_siswa, "KD-PSB-0002")
                   f.CopyKeCetakAkhirToolStripMenuItem.PerformClick()
                   f.CmdCetakKwitansi.PerformClick()
               End Sub)
        Assert.Equal("|Ani 2500 Dua Ribu Lima Ratus Rupiah Bu Ratna,Budi 2500 Dua Ribu Lima Ratus Rupiah Bu Ratna",
                     Ui.Run(Function()
                                Dim Rows = DirectCast(Ui.Forms.Laporan.ReportViewerLaporan.Controls.OfType(Of DataGridView)().Single().DataSource, DataTable)
                                Return "|" & String.Join(",", Rows.Rows.Cast(Of DataRow)().Select(Function(r) r("nama") & " " & r("BiayaPendaftaran") & " " & r("BiayaTerbilang") & " " & r("NamaKetuaPanitia")))
                            End Function))
        ' Pendaftaran is opened again through the ribbon, and its reference is taken afresh,
        ' before the same range is set for the exam card.
        f = Ui.Run(Function() Ui.Forms.Pendaftaran)
        Ui.Run(Sub()
                   Ui.Forms.Menu_Utama.CmdPendaftaran.Activate()
                   f = Ui.Forms.Pendaftaran
                   f.TabMenu.ActiveTabPage = f.TabSyarat
                   Ui.ClickRow(f.tabel_siswa, "KD-PSB-0001")
                   f.CopyKeCetakAwalToolStripMenuItem.PerformClick()
                   Ui.ClickRow(f.tabel_siswa, "KD-PSB-0002")
                   f.CopyKeCetakAkhirToolStripMenuItem.PerformClick()
                   f.CmdCetakKartu.PerformClick()
               End Sub)
        ' Only the first applicant's card appears, although the range spans both codes.
        Assert.Equal("|Ani", Report("nama"))
    End Sub

    <Fact>
    Public Sub PrestasiReportShowsTheSelectedStudent()
        Ui.Run(Sub()
                   Ui.Forms.Menu_Utama.CmdPrestasi.Activate()
                   Dim Screen = Ui.Forms.Prestasi
                   ' The row for the second code is selected before printing. The header then
                   ' shows that student's name, major, sex and school, separated by four spaces.
                   Screen.TabelPrestasi.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "KD-PSB-0002").Selected = True
                   Screen.CmdCetak.StripItem.PerformClick()
               End Sub)
        Assert.Equal("Nama: Budi    Jurusan: IPS    JKel: Perempuan    SMP: SMP 1 Kudus|Juara Budi", Report("Nama_Prestasi"))
    End Sub
End Class
