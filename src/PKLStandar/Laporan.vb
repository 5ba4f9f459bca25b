''' <summary>
''' A report viewer form that enables the main window's filter command while the form loads and
''' disables it again when the form loses focus. On load it compares the viewer's report path with
''' two fixed paths to choose which filter options the main window shows. Any other path gets a
''' third set of options.
''' </summary>
Public Class Laporan

    ''' <summary>
    ''' Deactivate undoes what Load turned on: it disables the filter command and closes the filter
    ''' ribbon. It also sets the FilterReportWali setting back to False.
    ''' </summary>
    Private Sub Laporan_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        Menu_Utama.CmdFilter.Enabled = False
        Menu_Utama.TutupFilterRibbon()
        My.Settings.FilterReportWali = False
    End Sub

    Private Sub Laporan_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Menu_Utama.CmdFilter.Enabled = True
        ' Only these two path strings select a special option set; any other report path falls
        ' through to the Else branch.
        If ReportViewerLaporan.LocalReport.ReportPath = "Laporan\ReportSiswa.rdlc" Then

            Menu_Utama.CmdOpsiFilterAkses.Visible = False
            Menu_Utama.CmdOpsiFilterJurusan.Visible = True
            Menu_Utama.CmdOpsiFilterKelengkapan.Visible = True
            Menu_Utama.CmdOpsiFilterTgl.Visible = True
            Menu_Utama.CmdOptFilterPenerimaan.Visible = True

        ElseIf ReportViewerLaporan.LocalReport.ReportPath = "Laporan\ReportUser.rdlc" Then

            Menu_Utama.CmdOpsiFilterAkses.Visible = True
            Menu_Utama.CmdOpsiFilterJurusan.Visible = False
            Menu_Utama.CmdOpsiFilterKelengkapan.Visible = False
            Menu_Utama.CmdOpsiFilterTgl.Visible = False
            Menu_Utama.CmdOptFilterPenerimaan.Visible = False
        Else
            Menu_Utama.CmdOptFilterPenerimaan.Visible = False
            Menu_Utama.CmdOpsiFilterAkses.Visible = False
            Menu_Utama.CmdOpsiFilterJurusan.Visible = True
            Menu_Utama.CmdOpsiFilterKelengkapan.Visible = False
            Menu_Utama.CmdOpsiFilterTgl.Visible = False
        End If
    End Sub
End Class
