' Builds every printable report shown in the ReportViewerLaporan control on the Laporan form. Each
' routine follows the same sequence: point the LocalReport at an .rdlc file and clear its old data
' sources, set the query on the shared MySqlCmd, fill a fresh DataSet through the shared MySqlDa,
' bind the table under the dataset name the report expects, and then render in print layout.
' Filter values come from controls on Menu_Utama, Pendaftaran and Prestasi and from
' My.Settings.Tahun. MySqlCmd, MySqlDa and MySqlConn are module-level objects that these routines
' reuse, so each routine resets the command's text, parameters and connection before its Fill.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Module ModuleLaporan

#Region "Laporan Siswa"
    ''' <summary>
    ''' Shows every student row of ViewLaporanSiswa for the school year held in My.Settings.Tahun,
    ''' with no other filter.
    ''' </summary>
    Sub ReportSiswa()
        ' Empties the department combo so the main form no longer shows a department filter that
        ' this unfiltered report ignores.
        Menu_Utama.ComboFilterJurusan.Text = ""
        With Laporan.ReportViewerLaporan.LocalReport
            ' The path is relative, so it resolves against the process's current directory, and
            ' the Laporan folder must sit there. Clearing the data sources drops the table bound
            ' by the previous report, so only the one added below is present.
            .ReportPath = "Laporan\ReportSiswa.rdlc"
            .DataSources.Clear()
        End With
        With MySqlCmd
            .CommandText = "SELECT * From ViewLaporanSiswa Where viewlaporansiswa.Tahun_Ajaran = @Tahun ;"
            .Parameters.Clear()
            .Parameters.AddWithValue("@Tahun", My.Settings.Tahun)
            ' The connection is set again on every call because the command object is shared
            ' across all the routines in this module.
            .Connection = MySqlConn
        End With
        Dim DS As New DataSet
        With MySqlDa
            .SelectCommand = MySqlCmd
            ' Fill opens MySqlConn if it is closed and restores it to that closed state
            ' afterwards. The table name given here is also the key used to read the table back
            ' from DS.Tables.
            .Fill(DS, "ViewLaporanSiswa")
        End With
        ' The first argument must match a dataset name declared inside ReportSiswa.rdlc, or the
        ' report cannot find its rows.
        Dim DT As New ReportDataSource("DataSetReportSiswa", DS.Tables("ViewLaporanSiswa"))

        With Laporan
            .ReportViewerLaporan.LocalReport.DataSources.Add(DT)
            ' Print layout shows the report as paged output, and RefreshReport then renders it
            ' with the newly bound data.
            .ReportViewerLaporan.SetDisplayMode(DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
        ' The shared command and adapter are disposed at the end of each routine, and the next
        ' routine assigns CommandText, Connection and SelectCommand again before it uses them.
        MySqlCmd.Dispose()
        MySqlDa.Dispose()
    End Sub
    ''' <summary>
    ''' Keeps the year filter and also limits rows to registration dates between the two date
    ''' pickers on Menu_Utama. BETWEEN includes both end dates.
    ''' </summary>
    Sub FilterTglReportSiswa()
        Menu_Utama.ComboFilterJurusan.Text = ""
        With Laporan.ReportViewerLaporan.LocalReport
            .ReportPath = "Laporan\ReportSiswa.rdlc"
            .DataSources.Clear()
        End With
        With MySqlCmd
            .CommandText = "SELECT * From ViewLaporanSiswa WHERE viewlaporansiswa.Tahun_Ajaran = @Tahun " & _
                           "And viewlaporansiswa.tgl_daftar BETWEEN " & "@TglAwal " & _
                           "AND " & "@TglAkhir;"
            .Parameters.Clear()
            .Parameters.AddWithValue("@Tahun", My.Settings.Tahun)
            ' .Date drops the time of day, and the value is sent as a year/month/day string with
            ' zero-padded month and day, so a picker value with any time still compares from the
            ' start of that day.
            .Parameters.AddWithValue("@TglAwal", Menu_Utama.DateTimeAwalDaftar.Value.Date.ToString("yyyy/MM/dd"))
            .Parameters.AddWithValue("@TglAkhir", Menu_Utama.DateTimeTglAkhir.Value.Date.ToString("yyyy/MM/dd"))
            .Connection = MySqlConn
        End With
        Dim DS As New DataSet
        With MySqlDa
            .SelectCommand = MySqlCmd
            .Fill(DS, "ViewLaporanSiswa")
        End With
        Dim DT As New ReportDataSource("DataSetReportSiswa", DS.Tables("ViewLaporanSiswa"))

        With Laporan
            .ReportViewerLaporan.LocalReport.DataSources.Add(DT)
            .ReportViewerLaporan.SetDisplayMode(DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
        MySqlCmd.Dispose()
        MySqlDa.Dispose()

    End Sub
    ''' <summary>
    ''' Filters by year and by the text currently in ComboFilterJurusan. The combo is read here
    ''' rather than cleared, and a blank combo matches only rows whose jurusan is an empty string.
    ''' </summary>
    Sub FilterJurusanReportSiswa()
        With Laporan.ReportViewerLaporan.LocalReport
            .ReportPath = "Laporan\ReportSiswa.rdlc"
            .DataSources.Clear()
        End With
        With MySqlCmd
            .CommandText = "SELECT * From ViewLaporanSiswa WHERE viewlaporansiswa.Tahun_Ajaran = @Tahun And viewlaporansiswa.jurusan = @Jurusan"
            .Parameters.Clear()
            .Parameters.AddWithValue("@Tahun", My.Settings.Tahun)
            .Parameters.AddWithValue("@Jurusan", Menu_Utama.ComboFilterJurusan.Text)
            .Connection = MySqlConn
        End With
        Dim DS As New DataSet
        With MySqlDa
            .SelectCommand = MySqlCmd
            .Fill(DS, "ViewLaporanSiswa")
        End With
        Dim DT As New ReportDataSource("DataSetReportSiswa", DS.Tables("ViewLaporanSiswa"))

        With Laporan
            .ReportViewerLaporan.LocalReport.DataSources.Add(DT)
            .ReportViewerLaporan.SetDisplayMode(DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
        MySqlCmd.Dispose()
        MySqlDa.Dispose()
    End Sub
    ''' <summary>
    ''' Selects students by four document columns, and the checkbox decides both the value to match
    ''' and how the four tests are joined.
    ''' </summary>
    Sub FilterSyaratLengkapReportSiswa()
        Dim filter As String
        Dim hasil As String
        ' Checked: all four columns must equal "Telah di kumpulkan" (joined with And). Unchecked:
        ' a row qualifies if any one column equals "Belum di kumpulkan" (joined with Or).
        If Menu_Utama.CheckBoxLengkap.Checked = True Then
            hasil = "Telah di kumpulkan"
            filter = "And"
        Else
            hasil = "Belum di kumpulkan"
            filter = "Or"
        End If
        With Laporan.ReportViewerLaporan.LocalReport
            .ReportPath = "Laporan\ReportSiswa.rdlc"
            .DataSources.Clear()
        End With
        With MySqlCmd
            ' The condition is built in two parts. The trailing space after each closing quote
            ' separates it from the next And/Or, and the parentheses keep an Or chain from
            ' escaping the Tahun_Ajaran test. Unchecked, this yields "(FotoCopyIjazah = 'Belum di
            ' kumpulkan' Or FotoSiswa = ... Or FotoCopySKHUN = ... Or FotoCopyKK = ...)".
            .CommandText = "SELECT * From ViewLaporanSiswa WHERE viewlaporansiswa.Tahun_Ajaran = @Tahun And (viewlaporansiswa.FotoCopyIjazah = '" & hasil & "' " & _
                filter & " viewlaporansiswa.FotoSiswa = '" & hasil & "' "
            .CommandText = .CommandText & "" & filter & " viewlaporansiswa.FotoCopySKHUN = '" & hasil & "' " & _
                filter & " viewlaporansiswa.FotoCopyKK = '" & hasil & "') ;"
            .Parameters.Clear()
            ' Only the year is a bound parameter here, because the document values are already
            ' written into the SQL text.
            .Parameters.AddWithValue("@Tahun", My.Settings.Tahun)
            .Connection = MySqlConn
        End With
        Dim DS As New DataSet
        With MySqlDa
            .SelectCommand = MySqlCmd
            .Fill(DS, "ViewLaporanSiswa")
        End With
        Dim DT As New ReportDataSource("DataSetReportSiswa", DS.Tables("ViewLaporanSiswa"))

        With Laporan
            .ReportViewerLaporan.LocalReport.DataSources.Add(DT)
            .ReportViewerLaporan.SetDisplayMode(DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
        MySqlCmd.Dispose()
        MySqlDa.Dispose()
    End Sub
    ''' <summary>
    ''' Lists students of the current year whose penerimaan is either of the two accepted statuses.
    ''' </summary>
    Sub FilterTerimaPenerimaanReportSiswa()
        With Laporan.ReportViewerLaporan.LocalReport
            .ReportPath = "Laporan\ReportSiswa.rdlc"
            .DataSources.Clear()
        End With
        With MySqlCmd
            .CommandText = "SELECT * From ViewLaporanSiswa WHERE viewlaporansiswa.Tahun_Ajaran = @Tahun And " & _
             " ((viewlaporansiswa.penerimaan = 'Di Terima Bersyarat') or (viewlaporansiswa.penerimaan = 'Di Terima'));"
            .Parameters.Clear()
            .Parameters.AddWithValue("@Tahun", My.Settings.Tahun)
            .Connection = MySqlConn
        End With
        Dim DS As New DataSet
        With MySqlDa
            .SelectCommand = MySqlCmd
            .Fill(DS, "ViewLaporanSiswa")
        End With
        Dim DT As New ReportDataSource("DataSetReportSiswa", DS.Tables("ViewLaporanSiswa"))

        With Laporan
            .ReportViewerLaporan.LocalReport.DataSources.Add(DT)
            .ReportViewerLaporan.SetDisplayMode(DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
        MySqlCmd.Dispose()
        MySqlDa.Dispose()
    End Sub
    ''' <summary>
    ''' The counterpart of the accepted list: it selects rows still undecided or rejected.
    ''' </summary>
    Sub FilterTolakPenerimaanReportSiswa()
        With Laporan.ReportViewerLaporan.LocalReport
            .ReportPath = "Laporan\ReportSiswa.rdlc"
            .DataSources.Clear()
        End With
        With MySqlCmd
            .CommandText = "SELECT * From ViewLaporanSiswa WHERE viewlaporansiswa.Tahun_Ajaran = @Tahun And " & _
               "((viewlaporansiswa.penerimaan = 'Belum di Putuskan') or (viewlaporansiswa.penerimaan = 'Di Tolak'));"
            .Parameters.Clear()
            .Parameters.AddWithValue("@Tahun", My.Settings.Tahun)
            .Connection = MySqlConn
        End With
        Dim DS As New DataSet
        With MySqlDa
            .SelectCommand = MySqlCmd
            .Fill(DS, "ViewLaporanSiswa")
        End With
        Dim DT As New ReportDataSource("DataSetReportSiswa", DS.Tables("ViewLaporanSiswa"))

        With Laporan
            .ReportViewerLaporan.LocalReport.DataSources.Add(DT)
            .ReportViewerLaporan.SetDisplayMode(DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
        MySqlCmd.Dispose()
        MySqlDa.Dispose()
    End Sub

#End Region

#Region "Laporan Wali"
    ''' <summary>
    ''' Same flow as ReportSiswa, but it reads ViewLaporanWali and binds to the DataSetReportWali
    ''' name expected by ReportWali.rdlc.
    ''' </summary>
    Sub ReportWali()
        With Laporan.ReportViewerLaporan.LocalReport
            .ReportPath = "Laporan\ReportWali.rdlc"
            .DataSources.Clear()
        End With
        With MySqlCmd
            .CommandText = "SELECT * From ViewLaporanWali Where ViewLaporanWali.Tahun_Ajaran = @Tahun ;"
            .Parameters.Clear()
            .Parameters.AddWithValue("@Tahun", My.Settings.Tahun)
            .Connection = MySqlConn
        End With
        Dim DS As New DataSet
        With MySqlDa
            .SelectCommand = MySqlCmd
            .Fill(DS, "ViewLaporanWali")
        End With
        Dim DT As New ReportDataSource("DataSetReportWali", DS.Tables("ViewLaporanWali"))

        With Laporan
            .ReportViewerLaporan.LocalReport.DataSources.Add(DT)
            .ReportViewerLaporan.SetDisplayMode(DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
        MySqlCmd.Dispose()
        MySqlDa.Dispose()
    End Sub
    ''' <summary>
    ''' Filters wali rows by year and by the department combo. The lowercase table name is used
    ''' consistently for both Fill and the DS.Tables lookup.
    ''' </summary>
    Sub FilterJurusanReportWali()
        With Laporan.ReportViewerLaporan.LocalReport
            .ReportPath = "Laporan\ReportWali.rdlc"
            .DataSources.Clear()
        End With
        With MySqlCmd
            .CommandText = "SELECT * From viewlaporanwali WHERE ViewLaporanWali.Tahun_Ajaran = @Tahun And viewlaporanwali.jurusan = @Jurusan"
            .Parameters.Clear()
            .Parameters.AddWithValue("@Tahun", My.Settings.Tahun)
            .Parameters.AddWithValue("@Jurusan", Menu_Utama.ComboFilterJurusan.Text)
            .Connection = MySqlConn
        End With
        Dim DS As New DataSet
        With MySqlDa
            .SelectCommand = MySqlCmd
            .Fill(DS, "viewlaporanwali")
        End With
        Dim DT As New ReportDataSource("DataSetReportWali", DS.Tables("viewlaporanwali"))

        With Laporan
            .ReportViewerLaporan.LocalReport.DataSources.Add(DT)
            .ReportViewerLaporan.SetDisplayMode(DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
        MySqlCmd.Dispose()
        MySqlDa.Dispose()
    End Sub

#End Region

#Region "Laporan User"
    ''' <summary>
    ''' Lists all rows of the User table, with no year or other filter.
    ''' </summary>
    Sub ReportUser()
        With Laporan.ReportViewerLaporan.LocalReport
            .ReportPath = "Laporan\ReportUser.rdlc"
            .DataSources.Clear()
        End With
        With MySqlCmd
            ' This query has no placeholders, so the Parameters collection is not reset here.
            .CommandText = "SELECT * From User"
            .Connection = MySqlConn
        End With
        Dim DS As New DataSet
        With MySqlDa
            .SelectCommand = MySqlCmd
            .Fill(DS, "User")
        End With
        Dim DT As New ReportDataSource("DataSetReportUser", DS.Tables("User"))

        With Laporan
            .ReportViewerLaporan.LocalReport.DataSources.Add(DT)
            .ReportViewerLaporan.SetDisplayMode(DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
        MySqlCmd.Dispose()
        MySqlDa.Dispose()
    End Sub
    ''' <summary>
    ''' The Administrator checkbox picks which User_Akses value to list, and only the two fixed
    ''' strings below can reach the query.
    ''' </summary>
    Sub FilterReportUser()
        Dim filter As String
        If Menu_Utama.CheckAdministrator.Checked = True Then
            filter = "Administrator" 'TRUE 
        Else
            filter = "User Only" 'FALSE
        End If
        With Laporan.ReportViewerLaporan.LocalReport
            .ReportPath = "Laporan\ReportUser.rdlc"
            .DataSources.Clear()
        End With
        With MySqlCmd
            .CommandText = "SELECT * From User Where User_Akses = '" & filter & "'"
            .Connection = MySqlConn
        End With
        Dim DS As New DataSet
        With MySqlDa
            .SelectCommand = MySqlCmd
            .Fill(DS, "User")
        End With
        Dim DT As New ReportDataSource("DataSetReportUser", DS.Tables("User"))

        With Laporan
            .ReportViewerLaporan.LocalReport.DataSources.Add(DT)
            .ReportViewerLaporan.SetDisplayMode(DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
        MySqlCmd.Dispose()
        MySqlDa.Dispose()
    End Sub
#End Region

#Region "Laporan Kwitansi"
    ''' <summary>
    ''' Prints the kwitansi rows whose kode_daftar falls in the range typed into the two text boxes
    ''' on the Pendaftaran form.
    ''' </summary>
    Sub ReportKwitansi()
        Menu_Utama.ComboFilterJurusan.Text = ""
        With Laporan.ReportViewerLaporan.LocalReport
            .ReportPath = "Laporan\ReportKwitansi.rdlc"
            .DataSources.Clear()
        End With
        With MySqlCmd
            .CommandText = "SELECT * From ViewLaporanKwitansi where ViewLaporanKwitansi.kode_daftar between"
            ' The leading space is needed because the first part ends with "between" and has no
            ' trailing space, so the joined text reads "between @KdAwal And @KdAkhir ;".
            .CommandText = .CommandText & "" & " @KdAwal And @KdAkhir ;"
            .Parameters.Clear()
            ' The range ends are passed as the raw text-box strings. How BETWEEN compares them
            ' therefore depends on the column type of kode_daftar in the view.
            .Parameters.AddWithValue("@KdAwal", Pendaftaran.TxtAwalKdDaftar.Text)
            .Parameters.AddWithValue("@KdAkhir", Pendaftaran.TxtAkhirKdDaftar.Text)
            .Connection = MySqlConn
        End With
        Dim DS As New DataSet
        With MySqlDa
            .SelectCommand = MySqlCmd
            .Fill(DS, "ViewLaporanKwitansi")
        End With
        Dim DT As New ReportDataSource("DataSetLaporanKwitansi", DS.Tables("ViewLaporanKwitansi"))

        With Laporan
            .ReportViewerLaporan.LocalReport.DataSources.Add(DT)
            .ReportViewerLaporan.SetDisplayMode(DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
        MySqlCmd.Dispose()
        MySqlDa.Dispose()
    End Sub

#End Region

#Region "Laporan Kartu Test Siswa"
    ''' <summary>
    ''' Reuses ViewLaporanKwitansi for the same code range, keeps only rows whose test column equals
    ''' 'Test', and renders them with ReportKartuTest.rdlc.
    ''' </summary>
    Sub ReportKartuSeleksi()
        Menu_Utama.ComboFilterJurusan.Text = ""
        With Laporan.ReportViewerLaporan.LocalReport
            .ReportPath = "Laporan\ReportKartuTest.rdlc"
            .DataSources.Clear()
        End With
        With MySqlCmd
            .CommandText = "SELECT * From ViewLaporanKwitansi where ViewLaporanKwitansi.test = 'Test' And ViewLaporanKwitansi.kode_daftar between"
            .CommandText = .CommandText & "" & " @KdAwal And @KdAkhir ;"
            .Parameters.Clear()
            .Parameters.AddWithValue("@KdAwal", Pendaftaran.TxtAwalKdDaftar.Text)
            .Parameters.AddWithValue("@KdAkhir", Pendaftaran.TxtAkhirKdDaftar.Text)
            .Connection = MySqlConn
        End With
        Dim DS As New DataSet
        With MySqlDa
            .SelectCommand = MySqlCmd
            .Fill(DS, "ViewLaporanKwitansi")
        End With
        ' The same table is bound under a different dataset name, DataSetKartuSeleksi, because
        ' that is the name the kartu report declares.
        Dim DT As New ReportDataSource("DataSetKartuSeleksi", DS.Tables("ViewLaporanKwitansi"))

        With Laporan
            .ReportViewerLaporan.LocalReport.DataSources.Add(DT)
            .ReportViewerLaporan.SetDisplayMode(DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
        MySqlCmd.Dispose()
        MySqlDa.Dispose()
    End Sub
#End Region

#Region "Prestasi"

    ''' <summary>
    ''' Prints the prestasi rows for the registration code in the first selected row of
    ''' TabelPrestasi, and passes that row's other columns as report parameters.
    ''' </summary>
    Sub ReportPrestasi()

        With Laporan.ReportViewerLaporan.LocalReport
            .ReportPath = "Laporan\ReportPrestasi.rdlc"
            .DataSources.Clear()
        End With
        With MySqlCmd
            .CommandText = "SELECT * From prestasi Where kode_daftar = @KodeDaftar ;"
            .Parameters.Clear()
            ' At least one item must be selected in TabelPrestasi. Otherwise SelectedItems(0)
            ' throws before any query runs. Column 0 of the row holds the kode_daftar value.
            .Parameters.AddWithValue("@KodeDaftar", Prestasi.TabelPrestasi.SelectedItems(0).Text)
            .Connection = MySqlConn
        End With
        Dim DS As New DataSet
        With MySqlDa
            .SelectCommand = MySqlCmd
            .Fill(DS, "prestasi")
        End With
        Dim DT As New ReportDataSource("DataSetLapPrestasi", DS.Tables("prestasi"))

        With Laporan.ReportViewerLaporan
            ' SubItems 1 to 4 of the selected row supply Nama, Jurusan, JKel and SMP. These names
            ' must match parameters declared in ReportPrestasi.rdlc.
            Dim paramNama As New ReportParameter("Nama", Prestasi.TabelPrestasi.SelectedItems(0).SubItems(1).Text)
            Dim paramJurusan As New ReportParameter("Jurusan", Prestasi.TabelPrestasi.SelectedItems(0).SubItems(2).Text)
            Dim paramJkel As New ReportParameter("JKel", Prestasi.TabelPrestasi.SelectedItems(0).SubItems(3).Text)
            Dim paramSMP As New ReportParameter("SMP", Prestasi.TabelPrestasi.SelectedItems(0).SubItems(4).Text)

            .LocalReport.DataSources.Add(DT)
            .SetDisplayMode(DisplayMode.PrintLayout)
            ' The parameters are set after the data source is added and before RefreshReport, so
            ' the first render already shows them.
            .LocalReport.SetParameters(New ReportParameter() {paramNama, paramJurusan, paramJkel, paramSMP})
            .RefreshReport()
        End With
        MySqlCmd.Dispose()
        MySqlDa.Dispose()
    End Sub
#End Region
End Module
