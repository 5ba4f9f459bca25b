' Opens the program's shared MySQL connection from saved settings and, if that fails, offers to
' start the XAMPP control panel so the database server can be brought up.
Imports MySql.Data.MySqlClient
Imports System.Data

Module MySQL
    ''' <summary>
    ''' Shared across the program; DefaultKoneksi sets its connection string and opens it.
    ''' </summary>
    Public MySqlConn As New MySqlConnection
    Public MySqlCmd As New MySqlCommand
    Public MySqlDa As New MySqlDataAdapter
    Public MyDataset As New DataSet
    Public MySqlDr As MySqlDataReader
    Public StrSQL As String

    Public Sub DefaultKoneksi()
        ' The port is fixed at 3306; Convert Zero Datetime makes zero dates read as
        ' DateTime.MinValue instead of throwing.
        MySqlConn.ConnectionString = "server=" & My.Settings.ServerIpDatabase & ";Port=3306;user id=" & My.Settings.DatabaseUser & ";password=" & My.Settings.DatabasePass & ";database=" & My.Settings.NamaDatabase & " ;Convert Zero Datetime=True"
        Try
            ' Failure is not rethrown, so callers carry on with a closed connection after the
            ' dialogs.
            MySqlConn.Open()

        Catch ex As Exception
            If MessageBox.Show("Gagal Menyambungkan Database : " & ex.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error) = Windows.Forms.DialogResult.OK Then
                ' Only Yes launches the panel; No leaves the connection closed.
                If MessageBox.Show("Database error buka Xampp Control Panel sekarang ?", "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    Try
                        Dim RunExe As New Process
                        With RunExe
                            .StartInfo.WorkingDirectory = My.Settings.LokasiXAMPP & ""
                            .StartInfo.FileName = "xampp-control.exe"
                            .Start()
                        End With
                    Catch ex1 As Exception
                        ' A launch failure is only reported; the connection is not retried.
                        MessageBox.Show("Gagal membuka Xampp Control Panel :  " & ex1.Message, "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try

                End If

            End If
        End Try

    End Sub
End Module
