'''<summary>
'''Calon siswa (DataSetSiswaTableAdapters.siswaTableAdapter): the typed DataSet its adapter fills and updates, holding the one table "siswa".
'''The adapter's table mapping names the columns as they come from the database.
'''</summary>
Public Class DataSetSiswa
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("DataSetSiswa")
        Me.Tables.Add(New siswaDataTable())
    End Sub

    Public Class siswaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("siswa")
        End Sub
    End Class
End Class
