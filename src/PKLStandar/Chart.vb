' Shows student statistics from the MySQL database on a form: counts per major in a chart and a
' list, counts by gender and by address, and average scores per subject. Both fill routines reuse
' one shared command, reader and connection held on MySQL, so they must run one after another,
' with each reader closed before the next query is executed. Load reads the saved chart type and
' reload settings, fills the charts and may start a timer that refills them. The set button
' checks, saves and reapplies those settings. One group of radio buttons switches the major chart
' at once; the other picks the type that gets saved.
Imports System.Windows.Forms.DataVisualization
Imports MySql.Data.MySqlClient

Public Class Chart
    ''' <summary>
    ''' Rebuilds the major chart and the list side by side. It reads every major name first, then
    ''' runs one parameterised count per major against siswa, so a major with no students still
    ''' appears with 0.
    ''' </summary>
    Sub GrafikJurusan()
        MySQL.StrSQL = "select NamaJurusan from Jurusan"
        Dim AdapterJurusan As New MySqlDataAdapter(MySQL.StrSQL, MySQL.MySqlConn)
        Dim DsJurusan As New DataSet
        Dim JmlData As Integer

        AdapterJurusan.Fill(DsJurusan, "jurusan")
        JmlData = 0

        Chart_Jurusan.Series("Siswa Perjurusan").Points.Clear()
        TabelJurusan.Items.Clear()
        Dim jmlTotal As Integer
        ' i only counts the passes while JmlData is the zero-based row index, so three majors give
        ' i = 1..3 and rows 0..2. With no majors the loop never runs and the chart and list stay
        ' cleared.
        For i = 1 To DsJurusan.Tables(0).Rows.Count
            Dim NamaJurusan As String = DsJurusan.Tables(0).Rows(JmlData).Item(0).ToString
            MySQL.MySqlCmd.CommandText = "select Count(Jurusan) as jml from siswa where siswa.jurusan = @jurusan"
            ' The command is shared and reused, so the old @jurusan value must be removed before
            ' adding the new one, or the parameter would be added a second time.
            MySQL.MySqlCmd.Parameters.Clear()
            MySQL.MySqlCmd.Parameters.AddWithValue("@jurusan", NamaJurusan)
            MySQL.MySqlCmd.Connection = MySQL.MySqlConn
            ' A failed count shows 0, not the count of the major before.
            jmlTotal = 0
            Try
                MySQL.MySqlDr = MySQL.MySqlCmd.ExecuteReader
                If MySQL.MySqlDr.Read Then
                    jmlTotal = CInt(MySQL.MySqlDr("jml").ToString)

                End If
                MySQL.MySqlDr.Close()

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            Chart_Jurusan.Series("Siswa Perjurusan").Points.AddXY(NamaJurusan, jmlTotal)
            ' The first column holds the major name and the added sub-item holds its count, both
            ' in the same order as the chart points.
            TabelJurusan.Items.Add(NamaJurusan).SubItems.Add(CStr(jmlTotal))
            JmlData += 1
        Next
        AdapterJurusan.Dispose()
        DsJurusan.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the gender, address and score charts and their labels using four single-count queries
    ''' and one averages query, all run in turn on the shared command and reader.
    ''' </summary>
    Private Sub isi_Chart()
        'isi chart jenis klamin
        Chart_JenisKelamin.Series("Jenis Kelamin").Points.Clear()
        Dim JumlahPria As String
        Dim JumlahWanita As String
        Dim JumlahKudus As String
        Dim JumlahLuar As String
        'mengambil data pria
        MySQL.StrSQL = "SELECT COUNT(jenis_kelamin) as pria FROM siswa where jenis_kelamin = 'Laki-laki' "
        MySQL.MySqlCmd.CommandText = MySQL.StrSQL
        MySQL.MySqlCmd.Connection = MySQL.MySqlConn

        ' COUNT always returns exactly one row, so Read succeeds even when siswa is empty and the
        ' point is added with 0. Only rows whose value is exactly 'Laki-laki' or 'Perempuan' are
        ' counted.
        MySQL.MySqlDr = MySQL.MySqlCmd.ExecuteReader
        If MySQL.MySqlDr.Read Then
            JumlahPria = CStr(MySQL.MySqlDr("pria"))
            LabelJmlPria.Text = CStr(MySQL.MySqlDr("pria"))
            Chart_JenisKelamin.Series("Jenis Kelamin").Points.AddXY("Laki laki", JumlahPria)
        End If

        MySQL.MySqlDr.Close()
        MySQL.MySqlCmd.Dispose()

        'mengambil data wanita
        MySQL.StrSQL = "SELECT COUNT(jenis_kelamin) as wanita FROM siswa where jenis_kelamin = 'Perempuan' "
        MySQL.MySqlCmd.CommandText = MySQL.StrSQL
        MySQL.MySqlCmd.Connection = MySQL.MySqlConn

        MySQL.MySqlDr = MySQL.MySqlCmd.ExecuteReader
        If MySQL.MySqlDr.Read Then
            JumlahWanita = CStr(MySQL.MySqlDr("wanita"))
            LabelJmlWanita.Text = CStr(MySQL.MySqlDr("wanita"))
            Chart_JenisKelamin.Series("Jenis Kelamin").Points.AddXY("Perempuan", JumlahWanita)
        End If
        MySQL.MySqlDr.Close()
        MySQL.MySqlCmd.Dispose()

        'berdasrkan alamat
        Chart_Alamat.Series("Alamat Siswa").Points.Clear()

        'mengambil data kudus
        MySQL.StrSQL = "SELECT COUNT(alamat) as lokal FROM siswa where alamat like '%kudus%'"
        ' The two address queries split rows by whether alamat contains kudus. A row with a NULL
        ' alamat matches neither LIKE nor NOT LIKE and is also skipped by COUNT(alamat), so it is
        ' in neither slice.
        MySQL.MySqlCmd.CommandText = MySQL.StrSQL
        MySQL.MySqlCmd.Connection = MySQL.MySqlConn

        MySQL.MySqlDr = MySQL.MySqlCmd.ExecuteReader
        If MySQL.MySqlDr.Read Then
            JumlahKudus = CStr(MySQL.MySqlDr("lokal"))
            LabelJmlKudus.Text = CStr(MySQL.MySqlDr("lokal"))
            Chart_Alamat.Series("Alamat Siswa").Points.AddXY("Kudus", JumlahKudus)
        End If
        MySQL.MySqlDr.Close()
        MySQL.MySqlCmd.Dispose()

        'mengambil data luar kudus
        MySQL.StrSQL = "SELECT COUNT(alamat) as luar FROM siswa where alamat not like '%kudus%'"
        MySQL.MySqlCmd.CommandText = MySQL.StrSQL
        MySQL.MySqlCmd.Connection = MySQL.MySqlConn

        MySQL.MySqlDr = MySQL.MySqlCmd.ExecuteReader
        If MySQL.MySqlDr.Read Then
            JumlahLuar = CStr(MySQL.MySqlDr("luar"))
            LabelJmlLuar.Text = CStr(MySQL.MySqlDr("luar"))
            Chart_Alamat.Series("Alamat Siswa").Points.AddXY("Luar Kudus", JumlahLuar)
        End If
        MySQL.MySqlDr.Close()
        MySQL.MySqlCmd.Dispose()

        'berdasarkan nilai

        ChartNilai.Series("Nilai").Points.Clear()
        ' On an empty nilai table every AVG is NULL, and the averages are left out.
        MySQL.StrSQL = "select avg(mtk) as avg_mtk ,avg(ipa) as avg_ipa ,avg(ips) as avg_ips ,avg(b_ind) as avg_bi , avg(b_eng) as avg_b_eng from nilai"
        MySQL.MySqlCmd.CommandText = MySQL.StrSQL
        MySQL.MySqlCmd.Connection = MySQL.MySqlConn

        MySQL.MySqlDr = MySQL.MySqlCmd.ExecuteReader
        If MySQL.MySqlDr.Read AndAlso Not IsDBNull(MySQL.MySqlDr("avg_mtk")) Then
            ' The chart gets the exact averages, while the labels below show them rounded to whole
            ' numbers.
            ChartNilai.Series("Nilai").Points.AddXY("MTK", MySQL.MySqlDr("avg_mtk"))
            ChartNilai.Series("Nilai").Points.AddXY("B.Ind", MySQL.MySqlDr("avg_bi"))
            ChartNilai.Series("Nilai").Points.AddXY("B.Eng", MySQL.MySqlDr("avg_b_eng"))
            ChartNilai.Series("Nilai").Points.AddXY("IPA", MySQL.MySqlDr("avg_ipa"))
            ChartNilai.Series("Nilai").Points.AddXY("IPS", MySQL.MySqlDr("avg_ips"))

            Dim mtk As Integer
            Dim ipa As Integer
            Dim ips As Integer
            Dim bi As Integer
            Dim beng As Integer
            ' CInt rounds half to even, so an average of 78.5 shows as 78 and 79.5 shows as 80.
            mtk = CInt(MySQL.MySqlDr("avg_mtk"))
            ipa = CInt(MySQL.MySqlDr("avg_ipa"))
            ips = CInt(MySQL.MySqlDr("avg_ips"))
            bi = CInt(MySQL.MySqlDr("avg_bi"))
            beng = CInt(MySQL.MySqlDr("avg_b_eng"))

            LabelMTK.Text = CStr(mtk)
            LabelBInd.Text = CStr(bi)
            LabelBEng.Text = CStr(beng)
            LabelIPA.Text = CStr(ipa)
            LabelIPS.Text = CStr(ips)
        End If

        MySQL.MySqlDr.Close()
        MySQL.MySqlCmd.Dispose()

    End Sub

    Private Sub Chart_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Any saved value other than Funnel, Doughnut or Radar, including Column, falls through to
        ' the bar chart.
        If My.Settings.TipeChartJurusan = "Funnel" Then
            ' Setting Checked raises CheckedChanged, which applies the chart type and legend to
            ' the major chart.
            OptChartFunnel.Checked = True
            OptTipeFunnel.Checked = True
        ElseIf My.Settings.TipeChartJurusan = "Doughnut" Then
            OptChartDonat.Checked = True
            OptTipeDonat.Checked = True
        ElseIf My.Settings.TipeChartJurusan = "Radar" Then
            OptChartRadar.Checked = True
            OptTipeRadar.Checked = True
        Else
            OptChartBar.Checked = True
            OptTipeBaris.Checked = True
        End If

        ' The charts are filled before the timer can start, so the form shows data on its first
        ' paint rather than waiting for the first tick.
        isi_Chart()
        GrafikJurusan()

        If My.Settings.SetatusReload = True AndAlso My.Settings.IntervalReload > 0 Then
            ' The setting is in tenths of a second: 50 gives 5000 ms. Timer.Interval must be above
            ' zero, so a saved 0 leaves the timer off.
            TimerReloadChart.Interval = My.Settings.IntervalReload * 100
            TimerReloadChart.Start()

        End If

        ' The box always shows the saved interval, but it is only editable while reload is on.
        txtInterval.Text = CStr(My.Settings.IntervalReload)

        If My.Settings.SetatusReload = True Then
            OptReloadON.Checked = True
            txtInterval.Enabled = True

        Else
            OptReloadOFF.Checked = True
            txtInterval.Enabled = False

        End If
    End Sub

    Private Sub OptChartDonat_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles OptChartDonat.CheckedChanged
        ' CheckedChanged also fires on the button that is being unchecked, so acting only when
        ' Checked is true lets the newly selected button alone set the type.
        If OptChartDonat.Checked = True Then
            Chart_Jurusan.Series("Siswa Perjurusan").ChartType = DataVisualization.Charting.SeriesChartType.Doughnut
            ' The legend is shown for doughnut and funnel and hidden for column and radar. This
            ' matches the LegendChartJurusan values saved by the set button.
            Chart_Jurusan.Legends("LegendJurusan").Enabled = True
        End If

    End Sub

    Private Sub OptChartFunnel_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles OptChartFunnel.CheckedChanged
        If OptChartFunnel.Checked = True Then
            Chart_Jurusan.Series("Siswa Perjurusan").ChartType = DataVisualization.Charting.SeriesChartType.Funnel
            Chart_Jurusan.Legends("LegendJurusan").Enabled = True
        End If
    End Sub

    Private Sub OptChartBar_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles OptChartBar.CheckedChanged
        If OptChartBar.Checked = True Then
            Chart_Jurusan.Series("Siswa Perjurusan").ChartType = DataVisualization.Charting.SeriesChartType.Column
            Chart_Jurusan.Legends("LegendJurusan").Enabled = False

        End If
    End Sub

    Private Sub OptChartRadar_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles OptChartRadar.CheckedChanged
        If OptChartRadar.Checked = True Then
            Chart_Jurusan.Series("Siswa Perjurusan").ChartType = DataVisualization.Charting.SeriesChartType.Radar
            Chart_Jurusan.Legends("LegendJurusan").Enabled = False

        End If
    End Sub


    ''' <summary>
    ''' Refills every chart on each tick. With a saved interval of 50 this happens every 5 seconds.
    ''' </summary>
    Private Sub TimerReloadChart_Tick(sender As System.Object, e As System.EventArgs) Handles TimerReloadChart.Tick
        isi_Chart()
        GrafikJurusan()
    End Sub

    Private Sub CmdSetChart_Click(sender As System.Object, e As System.EventArgs) Handles CmdSetChart.Click
        ' The timer needs a whole number of at least 1: an empty box, two dots or 0 is refused.
        If Not IsNumeric(txtInterval.Text) OrElse CInt(txtInterval.Text) < 1 Then
            MessageBox.Show("Interval reload harus angka lebih dari 0 !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' The prompt comes first, so answering No changes neither the settings nor the timer.
        Dim answer As DialogResult = MessageBox.Show("Yakin anda ingin mengubah pangaturan grafik ?", "Konfirmasi  !", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If answer <> DialogResult.Yes Then Exit Sub
        ' The final Else saves Radar both when the radar option is chosen and when none of the
        ' type options is checked.
        If OptTipeDonat.Checked = True Then
            My.Settings.TipeChartJurusan = "Doughnut"
            My.Settings.LegendChartJurusan = True

        ElseIf OptTipeBaris.Checked = True Then
            My.Settings.TipeChartJurusan = "Column"
            My.Settings.LegendChartJurusan = False

        ElseIf OptTipeFunnel.Checked = True Then
            My.Settings.TipeChartJurusan = "Funnel"
            My.Settings.LegendChartJurusan = True

        Else
            My.Settings.TipeChartJurusan = "Radar"
            My.Settings.LegendChartJurusan = False

        End If

        If OptReloadOFF.Checked = True Then
            My.Settings.SetatusReload = False

        Else
            My.Settings.SetatusReload = True

        End If

        ' A decimal is rounded half to even, so 1.5 and 2.5 both give 2.
        My.Settings.IntervalReload = CInt(txtInterval.Text)

        ' Save writes the settings to disk so that Chart_Load picks them up the next time the form
        ' opens.
        If answer = DialogResult.Yes Then
            My.Settings.Save()

            ' The display buttons are brought in line with the saved type, so the major chart
            ' switches right away through their CheckedChanged handlers.
            If My.Settings.TipeChartJurusan = "Funnel" Then
                OptChartFunnel.Checked = True
                OptTipeFunnel.Checked = True
            ElseIf My.Settings.TipeChartJurusan = "Doughnut" Then
                OptChartDonat.Checked = True
                OptTipeDonat.Checked = True
            ElseIf My.Settings.TipeChartJurusan = "Radar" Then
                OptChartRadar.Checked = True
                OptTipeRadar.Checked = True
            Else
                OptChartBar.Checked = True
                OptTipeBaris.Checked = True
            End If

        End If
        ' Only the gender, address and score charts are refilled here; the major chart gets new
        ' data on the next tick or the next load.
        isi_Chart()

        If My.Settings.SetatusReload = True Then
            ' The Interval is set before Start, so a new value takes effect on the next tick.
            ' Because the checks above require at least 1, the interval is at least 100 ms.
            TimerReloadChart.Interval = My.Settings.IntervalReload * 100
            TimerReloadChart.Start()

        Else
            TimerReloadChart.Stop()

        End If

    End Sub

    Private Sub txtInterval_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtInterval.KeyPress
        ' Only digits, backspace and a dot can be typed. Text pasted into the box is not filtered
        ' here and is checked by the set button instead.
        If (e.KeyChar < "0" OrElse e.KeyChar > "9") AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub OptReloadOFF_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles OptReloadOFF.CheckedChanged
        ' Because this fires when OFF is checked and when it is unchecked, the interval box is
        ' enabled exactly while ON is selected.
        If OptReloadOFF.Checked = True Then
            txtInterval.Enabled = False

        Else
            txtInterval.Enabled = True

        End If
    End Sub
End Class
