' Filters keystrokes, prints reports and manages the achievement list on the registration form.
' Each KeyPress handler decides per keystroke whether a character reaches its box by setting
' e.Handled. The two print buttons need both a start and an end registration code, then make the
' Laporan form a maximized MDI child of Menu_Utama before showing it. Achievements go through a
' cycle: add and fill, save into TabelPrestasi, click a row to load it back into the fields, then
' update or delete, with the Enabled state of the three buttons switched at each step. Only delete
' reaches the database here, through the shared MySqlCmd and MySqlConn.
Imports MySql.Data.Types
Imports MySql.Data.MySqlClient
Partial Public Class Pendaftaran
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts only digits and backspace, so a minus sign, dot or space is swallowed because
    ''' Handled is set.
    ''' </summary>
    Private Sub txtPenghasilanWali_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPenghasilanWali.KeyPress
        If ((e.KeyChar >= "0" AndAlso e.KeyChar <= "9") OrElse e.KeyChar = ControlChars.Back) = False Then
            e.Handled = True
        End If
    End Sub
#Region "LAPORAN"
    Private Sub CmdCetakKwitansi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCetakKwitansi.Click
        ' Both range boxes must be filled. Or evaluates both sides, which does no harm here
        ' because each side is a plain Text read.
        If TxtAwalKdDaftar.Text = "" Or TxtAkhirKdDaftar.Text = "" Then
            MessageBox.Show("Silahkan pilih Kode Pendaftaran dari Tabel Siswa !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ' Parent and window state are set first, so the form opens maximized inside the main
            ' MDI window, and it is shown only after ReportKwitansi has run.
            Laporan.MdiParent = Menu_Utama
            Laporan.WindowState = FormWindowState.Maximized
            ReportKwitansi()
            Laporan.Show()
        End If

    End Sub

    ''' <summary>
    ''' Same guard and flow as the receipt button, but runs ReportKartuSeleksi.
    ''' </summary>
    Private Sub CmdCetakKartu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCetakKartu.Click
        If TxtAwalKdDaftar.Text = "" Or TxtAkhirKdDaftar.Text = "" Then
            MessageBox.Show("Silahkan pilih Kode Pendaftaran dari Tabel Siswa !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Laporan.MdiParent = Menu_Utama
            Laporan.WindowState = FormWindowState.Maximized
            ReportKartuSeleksi()
            Laporan.Show()
        End If

    End Sub
#End Region


    Private Sub txt_ayah_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_ayah.KeyPress
        ' The test is inverted: the expression is False only for a digit, so digits are swallowed
        ' and everything else passes. For 'A', 'A' > '9' is True, so it is not handled; for '5',
        ' all three tests are False, so it is handled.
        If (e.KeyChar < "0" OrElse e.KeyChar > "9" OrElse e.KeyChar = ControlChars.Back) = False Then
            e.Handled = True
        End If
    End Sub


    Private Sub txt_kerja_ayah_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_kerja_ayah.KeyPress
        ' Same rule as txt_ayah: digits are blocked and any other character passes.
        If (e.KeyChar < "0" OrElse e.KeyChar > "9" OrElse e.KeyChar = ControlChars.Back) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt_ibu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_ibu.KeyPress
        If (e.KeyChar < "0" OrElse e.KeyChar > "9" OrElse e.KeyChar = ControlChars.Back) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt_kerja_ibu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_kerja_ibu.KeyPress
        If (e.KeyChar < "0" OrElse e.KeyChar > "9" OrElse e.KeyChar = ControlChars.Back) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt_wali_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_wali.KeyPress
        If (e.KeyChar < "0" OrElse e.KeyChar > "9" OrElse e.KeyChar = ControlChars.Back) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt_kerja_wali_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_kerja_wali.KeyPress
        If (e.KeyChar < "0" OrElse e.KeyChar > "9" OrElse e.KeyChar = ControlChars.Back) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtNoInduk_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNoInduk.KeyPress
        ' Allows digits, backspace and the dot, so a value such as 12.345 can be typed.
        If ((e.KeyChar >= "0" AndAlso e.KeyChar <= "9") OrElse e.KeyChar = ControlChars.Back OrElse e.KeyChar = ".") = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub Combo_agama_ayah_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo_agama_ayah.KeyPress
        ' The same inverted test as the name boxes applies to typing in this combo box, so digits
        ' are blocked.
        If (e.KeyChar < "0" OrElse e.KeyChar > "9" OrElse e.KeyChar = ControlChars.Back) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub Combo_agama_ibu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo_agama_ibu.KeyPress
        If (e.KeyChar < "0" OrElse e.KeyChar > "9" OrElse e.KeyChar = ControlChars.Back) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub Combo_Agama_wali_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo_Agama_wali.KeyPress
        If (e.KeyChar < "0" OrElse e.KeyChar > "9" OrElse e.KeyChar = ControlChars.Back) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtAlamatSMP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAlamatSMP.TextChanged
        ' Runs when the school address box changes, but copies the school name box into the label,
        ' so the label refreshes only on address edits.
        LabelAsalSMP.Text = txtAsalSekolah.Text
    End Sub
#Region "Prestasi"
    ''' <summary>
    ''' Restricting typing to digits keeps the year comparison in TxtTahunPrestasi_TextChanged
    ''' working on digit strings.
    ''' </summary>
    Private Sub TxtTahunPrestasi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtTahunPrestasi.KeyPress
        If ((e.KeyChar >= "0" AndAlso e.KeyChar <= "9") OrElse e.KeyChar = ControlChars.Back) = False Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Checks name, then level, then year, and gives the first empty one a warning and focus, so no
    ''' row is added with any of these three blank. The code field is not checked.
    ''' </summary>
    Private Sub CmdSimpanPrestasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSimpanPrestasi.Click
        If TxtNmPrestasi.Text <> "" Then
            If ComboTingkatPrestasi.Text <> "" Then
                If TxtTahunPrestasi.Text <> "" Then
                    ' Column order is code, name, level, year. TabelPrestasi_Click and
                    ' CmdUpdatePrestasi read SubItems 0 to 3 in this order, so changing it here
                    ' means changing it there too. The row is added to the list only.
                    With TabelPrestasi.Items.Add(TxtKdPrestasi.Text)
                        .SubItems.Add(TxtNmPrestasi.Text)
                        .SubItems.Add(ComboTingkatPrestasi.Text)
                        .SubItems.Add(TxtTahunPrestasi.Text)
                    End With
                    ' Disabling save stops the same entry being added twice until
                    ' CmdTambahPrestasi is pressed again.
                    CmdSimpanPrestasi.Enabled = False
                    CmdUpdatePrestasi.Enabled = True
                    CmdHapusPrestasi.Enabled = True
                Else
                    MessageBox.Show("Harap Mengisi Tahun Prestasi didapatkan !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    TxtTahunPrestasi.Focus()
                End If
            Else
                MessageBox.Show("Harap Memilih Tingkatan Prestasi !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ComboTingkatPrestasi.Focus()
            End If

        Else
            MessageBox.Show("Harap Mengisi Nama Prestasi !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TxtNmPrestasi.Focus()
        End If
    End Sub

    Private Sub CmdUpdatePrestasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUpdatePrestasi.Click

        ' Only the first selected row changes, and all four columns are overwritten from the text
        ' boxes, including the code. The database is not touched.
        If TabelPrestasi.SelectedItems.Count > 0 Then
            With TabelPrestasi.SelectedItems(0)
                .Text = TxtKdPrestasi.Text
                .SubItems(1).Text = TxtNmPrestasi.Text
                .SubItems(2).Text = ComboTingkatPrestasi.Text
                .SubItems(3).Text = TxtTahunPrestasi.Text
            End With

            CmdSimpanPrestasi.Enabled = False
            CmdUpdatePrestasi.Enabled = True
            CmdHapusPrestasi.Enabled = True
        Else
            MessageBox.Show("Harap Memilih Prestasi !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub CmdHapusPrestasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdHapusPrestasi.Click
        If TabelPrestasi.SelectedItems.Count > 0 Then
            ' The prompt names the achievement from TxtNmPrestasi, which matches the selected row
            ' only if a click on TabelPrestasi loaded it.
            If MessageBox.Show("Hapus Prestasi " & TxtNmPrestasi.Text & " dari siswa " & txtNamaSiswa.Text & " ?", "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' The row is removed and the fields cleared before the delete. TxtKdPrestasi is
                ' left as is, so it still holds the code bound to @kode_prestasi below.
                TabelPrestasi.SelectedItems(0).Remove()
                TxtNmPrestasi.Text = ""
                ComboTingkatPrestasi.Text = ""
                TxtTahunPrestasi.Text = ""
                TxtNmPrestasi.Focus()
                Try
                    With MySqlCmd
                        ' Matching on both the achievement code and the registration code limits
                        ' the delete to this student's entry with that code.
                        .CommandText = "Delete From Prestasi Where kode_Prestasi = @kode_prestasi And kode_daftar = @kode_daftar ;"
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@kode_prestasi", TxtKdPrestasi.Text)
                        .Parameters.AddWithValue("@kode_daftar", txtKodePendaftaran.Text)
                        .Connection = MySqlConn
                        .ExecuteNonQuery()
                    End With
                Catch ex As Exception
                    ' On failure only a message is shown; the list row is already gone and the
                    ' refresh calls below still run.
                    MessageBox.Show(ex.Message)
                Finally
                    ' Clears the shared command's parameters in every case, so the next statement
                    ' built on MySqlCmd does not carry these two.
                    MySqlCmd.Parameters.Clear()
                End Try
                KodePrestasi()
                IsiPrestasi()

                ' After a delete all three buttons are off until CmdTambahPrestasi is pressed or a
                ' row is clicked.
                CmdSimpanPrestasi.Enabled = False
                CmdUpdatePrestasi.Enabled = False
                CmdHapusPrestasi.Enabled = False
            End If
        Else
            MessageBox.Show("Harap Memilih Prestasi !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub CmdTambahPrestasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTambahPrestasi.Click
        ' SwitchKode runs before the fields are enabled and emptied; afterwards save is the only
        ' enabled action button.
        SwitchKode()

        TxtNmPrestasi.Enabled = True
        ComboTingkatPrestasi.Enabled = True
        TxtTahunPrestasi.Enabled = True

        TxtNmPrestasi.Text = ""
        ComboTingkatPrestasi.Text = ""
        TxtTahunPrestasi.Text = ""
        TxtNmPrestasi.Focus()

        CmdSimpanPrestasi.Enabled = True
        CmdUpdatePrestasi.Enabled = False
        CmdHapusPrestasi.Enabled = False
    End Sub

    ''' <summary>
    ''' A click that leaves nothing selected shows the warning. Otherwise the four columns are
    ''' copied back into the fields in the order CmdSimpanPrestasi wrote them.
    ''' </summary>
    Private Sub TabelPrestasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabelPrestasi.Click
        If TabelPrestasi.SelectedItems.Count > 0 Then
            With TabelPrestasi.SelectedItems(0)
                TxtKdPrestasi.Text = .SubItems(0).Text
                TxtNmPrestasi.Text = .SubItems(1).Text
                ComboTingkatPrestasi.Text = .SubItems(2).Text
                TxtTahunPrestasi.Text = .SubItems(3).Text
            End With

            CmdSimpanPrestasi.Enabled = False
            CmdUpdatePrestasi.Enabled = True
            CmdHapusPrestasi.Enabled = True
        Else
            MessageBox.Show("Harap Memilih Prestasi !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub TxtTahunPrestasi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtTahunPrestasi.TextChanged
        If TxtTahunPrestasi.Text <> "" Then
            ' TextChanged fires on every keystroke, so partial values are compared too. Typing 2,
            ' 20, 202 stays below the current year; the box is cleared only once the number
            ' exceeds it, as any five-digit value does. Clearing the box raises TextChanged again,
            ' which the empty check above stops.
            If CDbl(TxtTahunPrestasi.Text) > Now.Year Then
                MessageBox.Show("Tahun yang anda pilih tidak falid !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TxtTahunPrestasi.Text = ""
            End If
        End If
    End Sub
#End Region

    Private Sub CmdKamera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdKamera.Click
        ' ShowDialog opens Camera modally, so this handler returns only after that form closes.
        Camera.ShowDialog()
    End Sub

End Class
