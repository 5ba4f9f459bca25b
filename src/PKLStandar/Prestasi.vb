' Lists, in a list view, the students who have at least one row in the prestasi table, and filters
' that list as the user types. On load the full list is filled. Each change to the search box
' builds a LIKE query on the column chosen in the combo box and refills the list. Both paths reuse
' one command and reader, and add the same six columns in the same order. The print menu item runs
' ReportPrestasi and then shows Laporan maximized inside Menu_Utama.
Imports MySql.Data.MySqlClient

Public Class Prestasi

    Private Sub IsiTabel()
        ' The inner join leaves out students with no prestasi rows. DISTINCT collapses a student
        ' with several prestasi rows into one list entry.
        StrSQL = "SELECT DISTINCT siswa.kode_daftar, siswa.nama, siswa.jurusan, siswa.alamat, siswa.jenis_kelamin, "
        StrSQL += "siswa.asal_SMP FROM siswa INNER JOIN prestasi ON prestasi.kode_daftar = siswa.kode_daftar"
        MySqlCmd.CommandText = StrSQL
        MySqlCmd.Connection = MySqlConn
        Try
            MySqlDr = MySqlCmd.ExecuteReader
            TabelPrestasi.Items.Clear()
            While MySqlDr.Read
                ' kode_daftar fills the first column. The subitems follow the list view's column
                ' order, so alamat comes last even though the query selects it fourth.
                With TabelPrestasi.Items.Add(MySqlDr.Item("kode_daftar"))
                    .subitems.add(MySqlDr.Item("nama"))
                    .subitems.add(MySqlDr.Item("jurusan"))
                    .subitems.add(MySqlDr.Item("jenis_kelamin"))
                    .subitems.add(MySqlDr.Item("asal_SMP"))
                    .subitems.add(MySqlDr.Item("alamat"))
                End With
            End While
            MySqlCmd.Dispose()
            MySqlDr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MySqlDr.Close()
        End Try
    End Sub

    Private Sub Prestasi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsiTabel()
    End Sub

    Private Sub TxtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCari.TextChanged
        ' Any other combo text, including an empty one, falls through to filtering by alamat.
        If ComboCari.Text = "Kode Daftar" Then
            StrSQL = "SELECT DISTINCT siswa.kode_daftar, siswa.nama, siswa.jurusan, siswa.alamat, siswa.jenis_kelamin, "
            StrSQL += "siswa.asal_SMP FROM siswa INNER JOIN prestasi ON prestasi.kode_daftar = siswa.kode_daftar "
            StrSQL += "Where siswa.kode_daftar like @cari"
        ElseIf ComboCari.Text = "Nama" Then
            StrSQL = "SELECT DISTINCT siswa.kode_daftar, siswa.nama, siswa.jurusan, siswa.alamat, siswa.jenis_kelamin, "
            StrSQL += "siswa.asal_SMP FROM siswa INNER JOIN prestasi ON prestasi.kode_daftar = siswa.kode_daftar "
            StrSQL += "Where siswa.nama like @cari"
        Else
            StrSQL = "SELECT DISTINCT siswa.kode_daftar, siswa.nama, siswa.jurusan, siswa.alamat, siswa.jenis_kelamin, "
            StrSQL += "siswa.asal_SMP FROM siswa INNER JOIN prestasi ON prestasi.kode_daftar = siswa.kode_daftar "
            StrSQL += "Where siswa.alamat like @cari"
        End If
        MySqlCmd.CommandText = StrSQL
        MySqlCmd.Connection = MySqlConn
        ' The command is reused, so clearing its parameters keeps @cari from an earlier keystroke
        ' from piling up.
        MySqlCmd.Parameters.Clear()
        ' Surrounding the text with % gives a substring match, so typing "an" matches "Hanif". An
        ' empty box gives "%%", which matches every non-null value.
        MySqlCmd.Parameters.AddWithValue("@cari", "%" & TxtCari.Text & "%")
        Try
            MySqlDr = MySqlCmd.ExecuteReader
            TabelPrestasi.Items.Clear()
            While MySqlDr.Read
                With TabelPrestasi.Items.Add(MySqlDr.Item("kode_daftar"))
                    .subitems.add(MySqlDr.Item("nama"))
                    .subitems.add(MySqlDr.Item("jurusan"))
                    .subitems.add(MySqlDr.Item("jenis_kelamin"))
                    .subitems.add(MySqlDr.Item("asal_SMP"))
                    .subitems.add(MySqlDr.Item("alamat"))
                End With
            End While
            MySqlCmd.Dispose()
            MySqlDr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MySqlDr.Close()
        End Try
    End Sub

    Private Sub CmdCetak_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles CmdCetak.MenuItemActivated
        Call ReportPrestasi()
        Laporan.MdiParent = Menu_Utama
        Laporan.WindowState = FormWindowState.Maximized
        Laporan.Show()
    End Sub
End Class
