' Runs the settings form: it manages the programme (jurusan) table, the connection and theme
' choices kept in My.Settings, the school details in the Other table, and the two percentage
' weights. Every database step reuses the shared MySqlCmd, MySqlDr and MySqlConn. So each method
' sets CommandText and Connection itself, clears Parameters before binding, and closes its reader
' before the next query runs. On load the form fills the programme list, proposes the next
' programme ID, and then copies the stored settings and the first Other row into the controls. The
' save buttons write them back.
Imports MySql.Data.MySqlClient
Imports System.IO
Public Class Seting
    ''' <summary>
    ''' Fills TabelJurusan with IdJurusan as the item text and NamaJurusan as its first subitem.
    ''' TabelJurusan_Click depends on this column order when it reads SubItems(0) and SubItems(1).
    ''' The reader is closed at the end because a MySQL connection allows only one open reader, and
    ''' KodeOto queries the same connection right after this method runs.
    ''' </summary>
    Private Sub IsiTabel()
        StrSQL = "select * from jurusan"
        MySqlCmd.CommandText = StrSQL
        MySqlCmd.Connection = MySqlConn
        MySqlDa.SelectCommand = MySqlCmd
        MySqlDr = MySqlCmd.ExecuteReader()

        TabelJurusan.Items.Clear()
        While MySqlDr.Read()
            With TabelJurusan.Items.Add(MySqlDr("IdJurusan")).subitems
                .add(MySqlDr("NamaJurusan"))
            End With
        End While

        MySqlCmd.Dispose()
        MySqlDr.Close()
    End Sub
    ''' <summary>
    ''' Builds the next programme ID from the highest one stored. For example, "JRS-0007" splits on
    ''' "-" to "0007", which becomes 8; its length is 1, so three zeros are added, giving
    ''' "JRS-0008". The padding keeps four digits, so 1000 still sorts above 0999.
    ''' </summary>
    Private Sub KodeOto()
        Try
            Dim Nomor, Akhir As String
            Dim Panjang, TNomor As Integer
            Dim List() As String
            Dim Isi As Integer
            MySqlCmd.CommandText = "SELECT Max(IdJurusan) as Akhir from jurusan"
            MySqlCmd.Connection = MySqlConn
            MySqlDr = MySqlCmd.ExecuteReader()
            ' An empty table gives one row whose Max is NULL, and numbering starts at JRS-0001.
            If MySqlDr.Read() = True AndAlso Not IsDBNull(MySqlDr("akhir")) Then
                Nomor = MySqlDr("akhir")
                List = Nomor.Split("-")
                Akhir = List(UBound(List))
                ' The last segment is a string, and adding 1 converts it to a number. If the
                ' stored ID has no numeric tail, the conversion throws and the Catch shows the
                ' message.
                Isi = Akhir + 1
                Panjang = Isi.ToString.Length
                ' Once the number reaches four digits, TNomor is zero or negative and the loop
                ' adds no zeros, so 9999 becomes "JRS-10000".
                TNomor = 4 - Panjang
                Dim Nol As String = ""
                Dim I As Integer = 1
                For I = 1 To TNomor
                    Nol = Nol & "0"
                Next
                txt_IdJurusan.Text = "JRS-" & Nol & Isi
            Else
                txt_IdJurusan.Text = "JRS-0001"
            End If
            MySqlDr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Spells a whole number in Indonesian words, one group at a time, recursing on the quotient
    ''' and then the remainder. For example, 2515 falls in the thousands case as NomorKeKata(2)
    ''' &amp; " Ribu" &amp; NomorKeKata(515). Then 515 becomes " Lima" &amp; " Ratus" &amp;
    ''' NomorKeKata(15), and 15 becomes " Lima" &amp; " Belas". The result is " Dua Ribu Lima Ratus
    ''' Lima Belas", with a leading space.
    ''' </summary>
    Public Function NomorKeKata(ByVal n As Double) As String
        Dim Suara As String() = {"", "Satu", "Dua", "Tiga", "Empat", "Lima", "Enam", "Tujuh", "Delapan", "Sembilan", "Sepuluh", "Sebelas"}
        Select Case n
            ' Ten and eleven have their own words in the table, so the teens case starts at 12. A
            ' zero part adds only a space: 20 gives " Dua Puluh" followed by " ".
            Case 0 To 11
                Return " " & Suara(Fix(n))
            Case 12 To 19
                Return NomorKeKata(n Mod 10) & " Belas"
            Case 20 To 99
                Return NomorKeKata(Fix(n / 10)) & " Puluh" & NomorKeKata(n Mod 10)
            ' A leading one in the hundreds and thousands becomes the prefix "Se" (Seratus,
            ' Seribu) and is not spelled as "Satu", so these ranges are handled before the general
            ' cases.
            Case 100 To 199
                Return " Seratus" & NomorKeKata(n - 100)
            Case 200 To 999
                Return NomorKeKata(Fix(n / 100)) & " Ratus" & NomorKeKata(n Mod 100)
            Case 1000 To 1999
                Return " Seribu" & NomorKeKata(n - 1000)
            Case 2000 To 999999
                Return NomorKeKata(Fix(n / 1000)) & " Ribu" & NomorKeKata(n Mod 1000)
            Case 1000000 To 999999999
                Return NomorKeKata(Fix(n / 1000000)) & " Juta" & NomorKeKata(n Mod 1000000)
            Case 1000000000 To 999999999999
                Return NomorKeKata(Fix(n / 1000000000)) & " Milyar" & NomorKeKata(n Mod 1000000000)
            Case Else
                Return NomorKeKata(Fix(n / 1000000000000)) & " Trilyun" & NomorKeKata(n Mod 1000000000000)
        End Select
    End Function
    ''' <summary>
    ''' The order matters: the programme list and the next ID are loaded first, then the settings,
    ''' then the Other row. Any failure in the Other query shows a message and leaves the remaining
    ''' boxes as they are.
    ''' </summary>
    Private Sub Seting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        IsiTabel()
        KodeOto()

        If My.Settings.Panel_Koneksi = True Then
            OptKoneksi_Ya.Checked = True
        Else
            OptKoneksi_Tidak.Checked = True
        End If

        If My.Settings.Tema = "LunaBlue" Then
            OptLunaBlue.Checked = True
        ElseIf My.Settings.Tema = "VistaBlack" Then
            OptVistaBlack.Checked = True
        Else
            OptLunaSilver.Checked = True
        End If

        txtServerIp.Text = My.Settings.ServerIpDatabase
        txtDatabaseUser.Text = My.Settings.DatabaseUser
        txtDatabasePass.Text = My.Settings.DatabasePass
        txtNamaDatabase.Text = My.Settings.NamaDatabase
        txtTahunAjaran.Text = My.Settings.Tahun
        txtWebsiteUrl.Text = My.Settings.WebsiteURL
        TxtPersenUjian.Text = My.Settings.PersenUjian
        txtPersenSeleksi.Text = My.Settings.PersenSeleksi
        TxtUnNonSeleksi.Text = My.Settings.UNNonSeleksi

        Try
            With MySqlCmd
                .CommandText = "Select * from Other"
                .Connection = MySqlConn
            End With

            MySqlDr = MySqlCmd.ExecuteReader()
            ' Only the first row of Other is read.
            If MySqlDr.Read() = True Then
                TxtKapalaSekolah.Text = MySqlDr("NamaKepalaSekolah")
                TxtKetuaPanitia.Text = MySqlDr("NamaKetuaPanitia")
                TxtBiayaPendaftaran.Text = MySqlDr("BiayaPendaftaran")
                TxtBiayaTerbilang.Text = MySqlDr("BiayaTerbilang")

                ' A NULL or unreadable logo fails either in the Byte() conversion or in
                ' Image.FromStream, and the picture box is cleared without a message.
                Try
                    Dim bytBLOB() As Byte = MySqlDr("LogoSekolah")
                    PictureBoxLogoSekolah.Image = Image.FromStream(New MemoryStream(bytBLOB))
                    MySqlCmd.Dispose()
                    MySqlDr.Close()
                Catch
                    PictureBoxLogoSekolah.Image = Nothing
                End Try
            End If
            MySqlDr.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The values are written to My.Settings in memory first. They reach disk only if the user
    ''' confirms below, so answering No keeps them for this session but does not save them.
    ''' </summary>
    Private Sub CmdSimpanSeting_Click(sender As Object, e As EventArgs) Handles CmdSimpanSeting.Click
        If OptKoneksi_Ya.Checked = True Then
            My.Settings.Panel_Koneksi = True
        Else
            My.Settings.Panel_Koneksi = False
        End If

        If OptLunaBlue.Checked = True Then
            My.Settings.Tema = "LunaBlue"
        ElseIf OptVistaBlack.Checked = True Then
            My.Settings.Tema = "VistaBlack"
        Else
            My.Settings.Tema = "LunaSilver"
        End If

        ' This UPDATE has no WHERE, so every row of Other gets the new year. It runs before the
        ' confirmation question and is not undone if the user answers No.
        Try
            With MySqlCmd
                .CommandText = "Update Other Set TahunAjaran = @TahunAjaran ;"
                .Connection = MySqlConn
                .Parameters.Clear()
                .Parameters.AddWithValue("@TahunAjaran", txtTahunAjaran.Text)
                .ExecuteNonQuery()
                .Parameters.Clear()
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


        My.Settings.Tahun = txtTahunAjaran.Text
        My.Settings.WebsiteURL = txtWebsiteUrl.Text
        My.Settings.ServerIpDatabase = txtServerIp.Text
        My.Settings.DatabaseUser = txtDatabaseUser.Text
        My.Settings.DatabasePass = txtDatabasePass.Text
        My.Settings.NamaDatabase = txtNamaDatabase.Text
        My.Settings.PersenUjian = TxtPersenUjian.Text
        My.Settings.PersenSeleksi = txtPersenSeleksi.Text
        My.Settings.UNNonSeleksi = TxtUnNonSeleksi.Text

        If MessageBox.Show("Simpan perubahan seting ?", "Konfirmasi !", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            My.Settings.Save()
            ' Applies the newly saved theme name at once through the main form's scheme manager.
            Menu_Utama.MainSchemeManager.Global.CurrentTheme = My.Settings.Tema
        End If

    End Sub

    Private Sub CmdTestKoneksi_Click(sender As Object, e As EventArgs) Handles CmdTestKoneksi.Click
        ' The shared connection is reused with the typed values. If opening fails, the program goes
        ' back to its saved connection through DefaultKoneksi.
        MySqlConn.Close()
        ' Convert Zero Datetime=True makes MySQL zero dates come back as DateTime.MinValue, so
        ' reading them does not throw. Answering Yes leaves this connection open as the active
        ' one, but the typed values are saved only by CmdSimpanSeting.
        MySqlConn.ConnectionString = "server=" & txtServerIp.Text & ";user id=" & txtDatabaseUser.Text & ";password=" & txtDatabasePass.Text & ";database=" & txtNamaDatabase.Text & " ;Convert Zero Datetime=True"
        Try
            MySqlConn.Open()
            If MessageBox.Show("Koneksi berhasil ! Gunakan sekarang ?", "Informasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                MySqlConn.Close()
                DefaultKoneksi()
            End If

        Catch ex As Exception
            MessageBox.Show("Gagal Menyambungkan Database : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
            DefaultKoneksi()
        End Try


    End Sub

    ''' <summary>
    ''' Switches the form to edit mode for the clicked programme. If nothing is selected,
    ''' SelectedItems(0) throws and a warning is shown in its place.
    ''' </summary>
    Private Sub TabelJurusan_Click(sender As Object, e As EventArgs) Handles TabelJurusan.Click
        CmdSimpan.Enabled = False
        CmdUpdate.Enabled = True
        CmdHapus.Enabled = True
        txt_NamaJurusan.Enabled = True

        Try
            Dim lvi As ListViewItem
            lvi = TabelJurusan.SelectedItems(0)
            txt_IdJurusan.Text = lvi.SubItems(0).Text
            txt_NamaJurusan.Text = lvi.SubItems(1).Text
        Catch ex As Exception
            MessageBox.Show("Gagal memuat isi data yang di pilih : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' ComboCariJurusan picks the searched column: the exact text "Id Jurusan" searches by ID, and
    ''' anything else searches by name. The value is wrapped in % so it matches anywhere in the
    ''' column. An empty box matches every row.
    ''' </summary>
    Private Sub TxtCariJurusan_TextChanged(sender As Object, e As EventArgs) Handles TxtCariJurusan.TextChanged
        If ComboCariJurusan.Text = "Id Jurusan" Then
            StrSQL = "select * from jurusan where IdJurusan like @Cari"
        Else
            StrSQL = "select * from jurusan where NamaJurusan like @Cari"
        End If
        MySqlCmd.CommandText = StrSQL
        MySqlCmd.Connection = MySqlConn
        MySqlCmd.Parameters.Clear()
        MySqlCmd.Parameters.AddWithValue("@Cari", "%" & TxtCariJurusan.Text & "%")
        MySqlDa.SelectCommand = MySqlCmd
        MySqlDr = MySqlCmd.ExecuteReader()

        TabelJurusan.Items.Clear()
        While MySqlDr.Read()
            With TabelJurusan.Items.Add(MySqlDr("IdJurusan")).subitems
                .add(MySqlDr("NamaJurusan"))
            End With
        End While

        MySqlCmd.Dispose()
        MySqlDr.Close()
        ' Parameters are cleared again because the next method that uses the shared command may
        ' not clear them before binding its own.
        MySqlCmd.Parameters.Clear()
    End Sub

    ''' <summary>
    ''' Only digits and backspace get through.
    ''' </summary>
    Private Sub TxtPersenUjian_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtPersenUjian.KeyPress
        If TxtPersenUjian.Text = "" And e.KeyChar = "0" Then
            e.Handled = False
        End If
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps the two weights summing to 100. For example, typing 70 here sets txtPersenSeleksi to
    ''' 30. A value over 100 is reset to 0. Empty or non-numeric text makes the comparison throw,
    ''' and the Catch sets 0, so clearing the box shows 0 here and 100 in the other box. Writing the
    ''' other box raises its own TextChanged, which writes 100 minus that value back here.
    ''' </summary>
    Private Sub TxtPersenUjian_TextChanged(sender As Object, e As EventArgs) Handles TxtPersenUjian.TextChanged
        Try
            If TxtPersenUjian.Text > 100 Then
                MessageBox.Show("Nilai tidak boleh lebih dari 100 !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TxtPersenUjian.Text = 0
            End If
        Catch ex As Exception
            TxtPersenUjian.Text = 0
        End Try
        Dim SisaPersen As Integer
        Dim Persen As Integer = CInt(TxtPersenUjian.Text)
        SisaPersen = 100 - Persen
        If TxtPersenUjian.Text <> "" Then
            txtPersenSeleksi.Text = SisaPersen
        End If
    End Sub

    ''' <summary>
    ''' Prepares a new entry: it clears the name, proposes the next ID through KodeOto, and leaves
    ''' only Simpan enabled.
    ''' </summary>
    Private Sub CmdTambah_Click(sender As Object, e As EventArgs) Handles CmdTambah.Click
        txt_NamaJurusan.Enabled = True
        txt_NamaJurusan.Text = ""
        KodeOto()
        CmdSimpan.Enabled = True
        CmdHapus.Enabled = False
        CmdUpdate.Enabled = False
    End Sub

    ''' <summary>
    ''' Checks that the name is not already stored before inserting, using the ID that KodeOto
    ''' proposed. After a successful insert, the list and the next ID are refreshed. If the name
    ''' exists, the stored row is loaded into the boxes so the user sees its ID.
    ''' </summary>
    Private Sub CmdSimpan_Click(sender As Object, e As EventArgs) Handles CmdSimpan.Click
        If txt_NamaJurusan.Text <> "" Then
            Dim Rekaman As String
            Try
                MySqlCmd.CommandText = "Select * From Jurusan Where NamaJurusan = @NamaJurusan ;"
                MySqlCmd.Connection = MySqlConn
                MySqlCmd.Parameters.Clear()
                MySqlCmd.Parameters.AddWithValue("@NamaJurusan", txt_NamaJurusan.Text)
                MySqlDr = MySqlCmd.ExecuteReader()
                If MySqlDr.Read() = True Then
                    Rekaman = "Ada"
                Else
                    Rekaman = "Kosong"
                End If

                MySqlDr.Close()
                MySqlCmd.Parameters.Clear()

                If Rekaman = "Kosong" Then
                    With MySqlCmd
                        .CommandText = "insert into jurusan (IdJurusan, NamaJurusan) values (@IdJurusan, @NamaJurusan)"
                        .Connection = MySqlConn
                        .Parameters.AddWithValue("@IdJurusan", txt_IdJurusan.Text)
                        .Parameters.AddWithValue("@NamaJurusan", txt_NamaJurusan.Text)
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                        .Dispose()
                    End With
                    MessageBox.Show("Data Jurusan " & txt_NamaJurusan.Text.ToUpper & " berhasil tersimpan !", "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    IsiTabel()
                    KodeOto()
                    txt_NamaJurusan.Text = ""
                    CmdUpdate.Enabled = True
                    CmdHapus.Enabled = True
                Else
                    If MessageBox.Show("Nama Jurusan " & txt_NamaJurusan.Text & " Telah Terdaftar !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.OK Then
                        MySqlCmd.CommandText = "Select * from Jurusan Where NamaJurusan  = @NamaJurusan ;"
                        MySqlCmd.Connection = MySqlConn
                        ' Parameters were cleared just before the duplicate check, so this binding
                        ' is the only one. The name is upper-cased here.
                        MySqlCmd.Parameters.AddWithValue("@NamaJurusan", txt_NamaJurusan.Text.ToUpper)
                        MySqlDr = MySqlCmd.ExecuteReader()

                        If MySqlDr.Read() = True Then
                            txt_IdJurusan.Text = MySqlDr("IdJurusan")
                            txt_NamaJurusan.Text = MySqlDr("NamaJurusan")
                        End If
                        MySqlDr.Close()
                        MySqlCmd.Parameters.Clear()

                    End If

                End If

            Catch ex As Exception
                MessageBox.Show("Gagal menyimpan data jurusan : " & txt_NamaJurusan.Text & " ke database ! Error : " & ex.Message & "", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                MySqlCmd.Dispose()
            End Try
        Else
            MessageBox.Show("Nama Jurusan tidak boleh kosong !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txt_NamaJurusan.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Writes the edited name, upper-cased, to the row whose ID is in txt_IdJurusan. The ID itself
    ''' stays the same because it is both set and matched with the same value.
    ''' </summary>
    Private Sub CmdUpdate_Click(sender As Object, e As EventArgs) Handles CmdUpdate.Click
        Try
            MySqlCmd.CommandText = "update jurusan set IdJurusan = @IdJurusan, NamaJurusan = @NamaJurusan where IdJurusan = @IdJurusan"
            MySqlCmd.Connection = MySqlConn
            MySqlCmd.Parameters.Clear()
            MySqlCmd.Parameters.AddWithValue("@IdJurusan", txt_IdJurusan.Text)
            MySqlCmd.Parameters.AddWithValue("@NamaJurusan", txt_NamaJurusan.Text.ToUpper)
            MySqlCmd.ExecuteNonQuery()
            MySqlCmd.Parameters.Clear()
            MySqlCmd.Dispose()
            MessageBox.Show("Data Jurusan " & txt_NamaJurusan.Text & " berhasil di ubah !", "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)
            IsiTabel()
        Catch ex As Exception
            MessageBox.Show("Gagal merubah data jurusan " & txt_NamaJurusan.Text & " ! Error : " & ex.Message & "", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MySqlCmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the programme and then the students filed under it. Students are linked by programme
    ''' name, not ID, so txt_NamaJurusan must still hold the name after the first delete. Each
    ''' student's Nilai, Wali, Syarat and Prestasi rows are removed before the siswa rows
    ''' themselves.
    ''' </summary>
    Private Sub CmdHapus_Click(sender As Object, e As EventArgs) Handles CmdHapus.Click
        If MessageBox.Show("Hapus Jurusan " & txt_NamaJurusan.Text & " ! Proses ini juga akan menghapus data Siswa, Nilai dan Wali dari semua siswa dalam jurusan " & txt_NamaJurusan.Text & " anda yakin ?", "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Dim Id_Daftar As String
            Try
                With MySqlCmd
                    .CommandText = "delete from jurusan where IdJurusan = @IdJurusan"
                    .Connection = MySqlConn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@IdJurusan", txt_IdJurusan.Text)
                    .ExecuteNonQuery()
                    .Parameters.Clear()
                    .Dispose()
                End With
                IsiTabel()
                ' These are called right after the delete, so they run against a table that no
                ' longer holds this programme.
                Pendaftaran.IsiComboJurusan()
                Menu_Utama.IsiComboJurusan()

                StrSQL = "Select kode_daftar from siswa where jurusan = @Jurusan ;"
                Dim MySqlDap As New MySqlDataAdapter(StrSQL, MySqlConn)
                MySqlDap.SelectCommand.Parameters.AddWithValue("@Jurusan", txt_NamaJurusan.Text.ToUpper)
                Dim SetData As New DataSet

                MySqlDap.Fill(SetData, "jurusan")

                Dim I As Integer
                Dim X As Integer = 0

                If SetData.Tables(0).Rows.Count > 0 Then
                    For I = 1 To SetData.Tables(0).Rows.Count
                        Id_Daftar = SetData.Tables(0).Rows(X).Item(0).ToString
                        With MySqlCmd
                            ' The four DELETE statements go in one ExecuteNonQuery, separated by
                            ' semicolons, and all of them share the single @KodeDaftar value.
                            .CommandText = "Delete From Nilai Where kode_daftar = @KodeDaftar ;"
                            .CommandText += "Delete From Wali Where kode_daftar = @KodeDaftar ;"
                            .CommandText += "Delete From Syarat Where kode_daftar = @KodeDaftar ;"
                            .CommandText += "Delete From Prestasi Where kode_daftar = @KodeDaftar ;"
                            .Connection = MySqlConn
                            .Parameters.Clear()
                            .Parameters.AddWithValue("@KodeDaftar", Id_Daftar)
                            .ExecuteNonQuery()
                            .Parameters.Clear()
                            .Dispose()
                        End With
                        X = X + 1
                    Next
                End If

                With MySqlCmd
                    .CommandText = "Delete From siswa Where Jurusan = @Jurusan"
                    .Connection = MySqlConn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@Jurusan", txt_NamaJurusan.Text)
                    .ExecuteNonQuery()
                    .Parameters.Clear()
                    .Dispose()
                End With

                MySqlDap.Dispose()
                SetData.Dispose()
            Catch ex As Exception
                MessageBox.Show("Gagal menghapus data jurusan " & txt_NamaJurusan.Text & " : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                MySqlCmd.Dispose()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Mirrors TxtPersenUjian_TextChanged: a value over 100, or an unreadable one, becomes 0. For
    ''' example, 40 here sets TxtPersenUjian to 60.
    ''' </summary>
    Private Sub txtPersenSeleksi_TextChanged(sender As Object, e As EventArgs) Handles txtPersenSeleksi.TextChanged
        Try
            If txtPersenSeleksi.Text > 100 Then
                MessageBox.Show("Nilai tidak boleh lebih dari 100 !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtPersenSeleksi.Text = 0
            End If
        Catch ex As Exception
            txtPersenSeleksi.Text = 0
        End Try
        Dim SisaPersen, Persen As Integer
        Persen = CInt(txtPersenSeleksi.Text)
        SisaPersen = 100 - Persen
        If txtPersenSeleksi.Text <> "" Then
            TxtPersenUjian.Text = SisaPersen
        End If
    End Sub

    ''' <summary>
    ''' Allows digits, backspace and the dot.
    ''' </summary>
    Private Sub txtTahunAjaran_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTahunAjaran.KeyPress
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> vbBack And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A year earlier than the current one needs confirmation. Answering No replaces it with the
    ''' current year and returns focus to the box.
    ''' </summary>
    Private Sub txtTahunAjaran_LostFocus(sender As Object, e As EventArgs) Handles txtTahunAjaran.LostFocus
        If txtTahunAjaran.Text <> "" AndAlso CDbl(txtTahunAjaran.Text) < Now.Year Then
            If MessageBox.Show("Tahun " & txtTahunAjaran.Text & " yang anda pilih telah lewat yakin ingin menggunakan nya ?", "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                txtTahunAjaran.Text = Now.Year
                txtTahunAjaran.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Serializes the shown logo in its own format for the BLOB column. If there is no image, Save
    ''' throws and the logo is bound as Nothing.
    ''' </summary>
    Private Sub CmdSimpanInfo_Click(sender As Object, e As EventArgs) Handles CmdSimpanInfo.Click
        Dim logo As Byte()
        Dim StreamLogo As New System.IO.MemoryStream()
        Try
            PictureBoxLogoSekolah.Image.Save(StreamLogo, PictureBoxLogoSekolah.Image.RawFormat)
            logo = StreamLogo.ToArray
        Catch ex As Exception
            logo = Nothing
        End Try
        StreamLogo.Close()

        Try
            With MySqlCmd
                ' Only rows whose TahunAjaran equals the saved My.Settings.Tahun are changed.
                ' CmdSimpanSeting writes that same year into every Other row, so after it runs the
                ' two match.
                .CommandText = "Update Other Set NamaKepalaSekolah = @NamaKepalaSekolah, NamaKetuaPanitia = @NamaKetuaPanitia, " &
                    "BiayaPendaftaran = @BiayaPendaftaran, BiayaTerbilang = @BiayaTerbilang, " &
                    "LogoSekolah = @LogoSekolah Where TahunAjaran = @TahunAjaran;"
                .Connection = MySqlConn
                .Parameters.Clear()
                .Parameters.AddWithValue("@NamaKepalaSekolah", TxtKapalaSekolah.Text)
                .Parameters.AddWithValue("@NamaKetuaPanitia", TxtKetuaPanitia.Text)
                .Parameters.AddWithValue("@BiayaPendaftaran", TxtBiayaPendaftaran.Text)
                .Parameters.AddWithValue("@BiayaTerbilang", TxtBiayaTerbilang.Text)
                .Parameters.AddWithValue("@LogoSekolah", logo)
                .Parameters.AddWithValue("@TahunAjaran", My.Settings.Tahun)
                .ExecuteNonQuery()
                .Parameters.Clear()
            End With
            MessageBox.Show("Data informasi sekolah berhasil di simpan !", "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PictureBoxLogoSekolah_Click(sender As Object, e As EventArgs) Handles PictureBoxLogoSekolah.Click
        Dim fd As New OpenFileDialog
        fd.Filter = "Png Image files (*.png)|*.png|All files (*.*)|*.*"
        If fd.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The file is read into memory, so it is not held open, and the logo shown before is
            ' released.
            Dim LogoLama As Image = PictureBoxLogoSekolah.Image
            PictureBoxLogoSekolah.Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(fd.FileName)))
            If LogoLama IsNot Nothing Then LogoLama.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Only digits and backspace get through, so NomorKeKata receives a whole non-negative number
    ''' from the TextChanged handler.
    ''' </summary>
    Private Sub TxtBiayaPendaftaran_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtBiayaPendaftaran.KeyPress
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps the amount in words in step with each keystroke, for example 50000 becomes " Lima
    ''' Puluh Ribu" plus trailing spaces and " Rupiah". Emptying the box clears the words.
    ''' </summary>
    Private Sub TxtBiayaPendaftaran_TextChanged(sender As Object, e As EventArgs) Handles TxtBiayaPendaftaran.TextChanged
        If TxtBiayaPendaftaran.Text <> "" Then
            TxtBiayaTerbilang.Text = NomorKeKata(CDbl(TxtBiayaPendaftaran.Text)) & " Rupiah"
        Else
            TxtBiayaTerbilang.Text = ""
        End If
    End Sub

    Private Sub TxtUnNonSeleksi_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtUnNonSeleksi.KeyPress
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A value over 100 empties the box and returns focus to it. Empty text is skipped so that CDbl
    ''' does not throw.
    ''' </summary>
    Private Sub TxtUnNonSeleksi_TextChanged(sender As Object, e As EventArgs) Handles TxtUnNonSeleksi.TextChanged
        If TxtUnNonSeleksi.Text <> "" Then
            If CDbl(TxtUnNonSeleksi.Text) > 100 Then
                MessageBox.Show("Nilai tidak boleh lebih dari 100 !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TxtUnNonSeleksi.Text = ""
                TxtUnNonSeleksi.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Blocks digits in the name boxes. Every other key passes.
    ''' </summary>
    Private Sub TxtKapalaSekolah_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtKapalaSekolah.KeyPress
        If (e.KeyChar >= "0" And e.KeyChar <= "9") And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtKetuaPanitia_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtKetuaPanitia.KeyPress
        If (e.KeyChar >= "0" And e.KeyChar <= "9") And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

End Class
