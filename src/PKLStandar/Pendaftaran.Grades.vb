' Guards the grade text boxes of the registration form and derives a weighted total from them.
' Each box pairs a KeyPress filter, which lets through only digits, backspace and the decimal
' point, with a TextChanged handler. That handler resets a value above 100, or text that cannot be
' compared as a number, to 0 and calls ResetChart. Writing 0 back into the box raises TextChanged
' again, so the reset value passes through the same checks. The selection-score box also plots its
' value on ChartNilaiSeleksi and recomputes txtTotalNilai from it and txt_rata2, using the
' percentage weights in My.Settings.
Partial Public Class Pendaftaran
    Inherits System.Windows.Forms.Form

    Private Sub txt_en_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_en.KeyPress
        ' Setting Handled drops the keystroke; the decimal point is accepted any number of times,
        ' so text such as 1.2.3 can still reach the TextChanged check.
        If Not (e.KeyChar >= "0" And e.KeyChar <= "9") AndAlso Not e.KeyChar = ChrW(Keys.Back) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt_en_TextChanged(sender As Object, e As System.EventArgs) Handles txt_en.TextChanged
        Try
            ' The text is converted to a number for this comparison; empty or unparsable text
            ' throws, and the Catch writes 0 instead, which skips ResetChart in this pass but not
            ' in the nested pass the new text raises.
            If txt_en.Text > 100 Then
                MessageBox.Show("Nilai tidak boleh lebih dari 100 !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txt_en.Text = 0
            End If
            ResetChart()
        Catch ex As Exception
            txt_en.Text = 0
        End Try
    End Sub

    Private Sub txt_ipa_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_ipa.KeyPress
        If Not (e.KeyChar >= "0" And e.KeyChar <= "9") AndAlso Not e.KeyChar = ChrW(Keys.Back) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt_ipa_TextChanged(sender As Object, e As System.EventArgs) Handles txt_ipa.TextChanged
        Try
            If txt_ipa.Text > 100 Then
                MessageBox.Show("Nilai tidak boleh lebih dari 100 !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txt_ipa.Text = 0
            End If
            ResetChart()
        Catch ex As Exception
            txt_ipa.Text = 0
        End Try
    End Sub

    Private Sub txt_ips_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_ips.KeyPress
        If Not (e.KeyChar >= "0" And e.KeyChar <= "9") AndAlso Not e.KeyChar = ChrW(Keys.Back) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt_ips_TextChanged(sender As Object, e As System.EventArgs) Handles txt_ips.TextChanged
        Try
            If txt_ips.Text > 100 Then
                MessageBox.Show("Nilai tidak boleh lebih dari 100 !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txt_ips.Text = 0
            End If
            ResetChart()
        Catch ex As Exception
            txt_ips.Text = 0
        End Try
    End Sub

    Private Sub TxtNilaiSeleksi_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtNilaiSeleksi.KeyPress
        If Not (e.KeyChar >= "0" And e.KeyChar <= "9") AndAlso Not e.KeyChar = ChrW(Keys.Back) AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtNilaiSeleksi_TextChanged(sender As Object, e As System.EventArgs) Handles TxtNilaiSeleksi.TextChanged
        Try
            If TxtNilaiSeleksi.Text > 100 Then
                MessageBox.Show("Nilai tidak boleh lebih dari 100 !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TxtNilaiSeleksi.Text = 0
            End If
            ResetChart()
        Catch ex As Exception
            TxtNilaiSeleksi.Text = 0
        End Try
        If Not TxtNilaiSeleksi.Text = "" Then
            ChartNilaiSeleksi.Series.Item("Nilai Seleksi").Points.Clear()
            ChartNilaiSeleksi.Series.Item("Nilai Seleksi").Points.AddXY("Nilai Seleksi", TxtNilaiSeleksi.Text)
        Else
            ChartNilaiSeleksi.Series.Item("Nilai Seleksi").Points.Clear()
            ChartNilaiSeleksi.Series.Item("Nilai Seleksi").Points.AddXY("Nilai Seleksi", 0)
        End If

        Try
            Dim TotalNilai As Integer
            ' CInt rounds fractional input, and empty or unparsable text in either box throws, so
            ' the Catch clears the total.
            Dim NilaiSeleksi As Integer = CInt(TxtNilaiSeleksi.Text)
            Dim RataUjian As Integer = CInt(txt_rata2.Text)

            ' Example: selection 80 weighted at 40 percent and exam average 90 weighted at 60
            ' percent gives 32 + 54 = 86; the Double result is rounded when stored in the Integer.
            TotalNilai = (NilaiSeleksi * My.Settings.PersenSeleksi / 100) + (RataUjian * My.Settings.PersenUjian / 100)

            txtTotalNilai.Text = TotalNilai
        Catch ex As Exception
            txtTotalNilai.Text = ""
        End Try
    End Sub

    Private Sub CmdTambah_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTambah.Click
        ' Prepares the form for a new entry: fields and the achievement list are emptied before
        ' KodeOto runs, then saving is enabled while delete and update are disabled.
        bersih()
        TabelPrestasi.Items.Clear()
        KodeOto()
        CmdSimpan.Enabled = True
        CmdHapus.Enabled = False
        CmdUpdate.Enabled = False
        Aktif()
        txtNoInduk.Focus()
        SwitchKode()
    End Sub
End Class
