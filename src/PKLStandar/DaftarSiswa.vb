Public Class DaftarSiswa

    ''' <summary>
    ''' Lists the registered applicants as siswaTableAdapter reads them.
    ''' </summary>
    Private Sub DaftarSiswa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim AdapterSiswa As New DataSetSiswaTableAdapters.siswaTableAdapter
        TabelCalonSiswa.DataSource = AdapterSiswa.GetData()
    End Sub
End Class
