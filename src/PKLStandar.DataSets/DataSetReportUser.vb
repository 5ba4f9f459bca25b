'''<summary>
'''User (DataSetReportUserTableAdapters.userTableAdapter, in its own library and in the program): the typed DataSet its adapter fills and updates, holding the one table "user".
'''The adapter's table mapping names the columns as they come from the database.
'''</summary>
Public Class DataSetReportUser
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("DataSetReportUser")
        Me.Tables.Add(New userDataTable())
    End Sub

    Public Class userDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("user")
        End Sub
    End Class
End Class
