Imports PKL_Standar
Imports System.Windows.Forms.DataVisualization.Charting

Public Class ChartTests

    Public Sub New()
        Db.Reset()
        ' Two majors are inserted, so the table and the series must also show a major that has no
        ' applicants.
        Db.Execute("INSERT INTO jurusan VALUES ('JRS-0001', 'IPA'), ('JRS-0002', 'IPS')")
        LoginTests.Login("ADMIN", "ADMIN")
    End Sub

    Private Shared Function Open() As Chart
        Return Ui.Run(Function()
                          Ui.Forms.Menu_Utama.CmdStatistik.Activate()
                          Return Ui.Forms.Chart
                      End Function)
    End Function

    <Fact>
    Public Sub OpensWithoutGradesYet()
        Dim f = Open()
        ' With no applicants, both the male and female counts read "0".
        Ui.Run(Sub() Assert.Equal({"0", "0"}, {f.LabelJmlPria.Text, f.LabelJmlWanita.Text}))
        Assert.Empty(Ui.Shown)
    End Sub

    <Fact>
    Public Sub CountsAveragesAndMajors()
        PendaftaranTests.Register("1001", "Ani")
        Dim f = Open()
        Ui.Run(Sub()
                   ' With Ani as the only applicant there is one female and one in LabelJmlKudus.
                   ' With one applicant, each average equals that applicant's own value.
                   Assert.Equal({"0", "1", "1", "0", "80", "90"}, {f.LabelJmlPria.Text, f.LabelJmlWanita.Text, f.LabelJmlKudus.Text, f.LabelJmlLuar.Text, f.LabelMTK.Text, f.LabelBEng.Text})
                   ' IPS is listed with 0 rather than left out.
                   Assert.Equal({"IPA 1", "IPS 0"}, f.TabelJurusan.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & " " & i.SubItems(1).Text))
                   ' The series holds one point per major, in the same order as the table.
                   Assert.Equal({1.0, 0.0}, f.Chart_Jurusan.Series("Siswa Perjurusan").Points.Select(Function(p) p.YValue))
               End Sub)
    End Sub

    <Fact>
    Public Sub ChartTypeOptionsApplyAtOnce()
        Dim f = Open()
        Ui.Run(Sub()
                   Dim Series = f.Chart_Jurusan.Series("Siswa Perjurusan")
                   ' Each option takes effect as soon as it is checked, with no button. Doughnut
                   ' turns the legend on, and radar turns it off again.
                   f.OptChartDonat.Checked = True
                   Assert.Equal(SeriesChartType.Doughnut, Series.ChartType)
                   Assert.True(f.Chart_Jurusan.Legends("LegendJurusan").Enabled)
                   f.OptChartFunnel.Checked = True
                   Assert.Equal(SeriesChartType.Funnel, Series.ChartType)
                   f.OptChartRadar.Checked = True
                   Assert.Equal(SeriesChartType.Radar, Series.ChartType)
                   Assert.False(f.Chart_Jurusan.Legends("LegendJurusan").Enabled)
                   ' The bar option gives SeriesChartType.Column, which draws vertical bars.
                   f.OptChartBar.Checked = True
                   Assert.Equal(SeriesChartType.Column, Series.ChartType)
               End Sub)
    End Sub

    <Fact>
    Public Sub SetChartSavesTheDefaultAndTheReload()
        Dim f = Open()
        ' A single Yes is queued for the one confirmation asserted below.
        Ui.Answers.Enqueue(DialogResult.Yes)
        Ui.Run(Sub()
                   f.TabChart.ActiveTabPage = f.TabSetingChart
                   f.OptTipeFunnel.Checked = True
                   f.OptReloadON.Checked = True
                   f.txtInterval.Text = "20"
                   f.CmdSetChart.PerformClick()
                   f.Close()
               End Sub)
        Assert.Equal({"Konfirmasi  !: Yakin anda ingin mengubah pangaturan grafik ?"}, Ui.Shown)
        ' Reload discards in-memory values and re-reads the saved settings, so the reopened form
        ' can only show what CmdSetChart saved.
        PKL_Standar.My.MySettings.Default.Reload()
        f = Open()
        Ui.Run(Sub()
                   Assert.True(f.OptChartFunnel.Checked)
                   Assert.Equal(SeriesChartType.Funnel, f.Chart_Jurusan.Series("Siswa Perjurusan").ChartType)
                   Assert.True(f.TimerReloadChart.Enabled)
                   ' The 20 typed into txtInterval comes back as a timer interval of 2000
                   ' milliseconds, a factor of 100.
                   Assert.Equal(2000, f.TimerReloadChart.Interval)
               End Sub)
    End Sub

    <Fact>
    Public Sub ASavedZeroIntervalOpensWithTheTimerOff()
        ' The saved setting is on with an interval of 0. Timer.Interval throws for values below 1,
        ' and the test expects the form to open with the timer off and nothing in Ui.Shown.
        PKL_Standar.My.MySettings.Default.SetatusReload = True
        PKL_Standar.My.MySettings.Default.IntervalReload = 0
        Dim f = Open()
        Assert.False(Ui.Run(Function() f.TimerReloadChart.Enabled))
        Assert.Empty(Ui.Shown)
    End Sub

    <Fact>
    Public Sub SetChartRefusesAnEmptyOrZeroInterval()
        Dim f = Open()
        Ui.Run(Sub()
                   f.TabChart.ActiveTabPage = f.TabSetingChart
                   f.OptReloadON.Checked = True
                   ' The empty text and "0" are each refused with their own warning, and the timer
                   ' stays off after both.
                   For Each Interval In {"", "0"}
                       f.txtInterval.Text = Interval
                       f.CmdSetChart.PerformClick()
                   Next
                   Assert.False(f.TimerReloadChart.Enabled)
               End Sub)
        Assert.Equal({"Peringatan !: Interval reload harus angka lebih dari 0 !", "Peringatan !: Interval reload harus angka lebih dari 0 !"}, Ui.Shown)
    End Sub
End Class
