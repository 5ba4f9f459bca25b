'''<summary>
'''Prestasi siswa (DataSetPrestasiTableAdapters.prestasiTableAdapter): the typed DataSet its adapter fills and updates, holding the one table "prestasi".
'''The adapter's table mapping names the columns as they come from the database.
'''</summary>
Public Class DataSetPrestasi
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("DataSetPrestasi")
        Me.Tables.Add(New prestasiDataTable())
    End Sub

    Public Class prestasiDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("prestasi")
        End Sub
    End Class
End Class
