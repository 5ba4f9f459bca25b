Imports PKL_Standar

''' <summary>The TableAdapter libraries, each called as the program's public API against the test database.</summary>
Public Class AdapterTests

    ''' <summary>
    ''' xUnit creates a new instance for every [Fact], so this setup runs before each test. The
    ''' assertions below rely on IPA being the only major and on exactly two applicants, 1001 Ani
    ''' and 1002 Budi, the second registered with pindahan:=True.
    ''' </summary>
    Public Sub New()
        Db.Reset()
        Db.Execute("INSERT INTO jurusan VALUES ('JRS-0001', 'IPA')")
        LoginTests.Login("ADMIN", "ADMIN")
        PendaftaranTests.Register("1001", "Ani")
        PendaftaranTests.Register("1002", "Budi", pindahan:=True)
    End Sub

    <Fact>
    Public Sub CalonSiswaListsTheRegisteredApplicants()
        Dim Listed = Ui.Run(Function()
                                Ui.Forms.Menu_Utama.CmdDaftarSiswa.Activate()
                                ' DirectCast throws InvalidCastException if the grid is bound to
                                ' anything other than a DataTable, which fails the test.
                                Return DirectCast(Ui.Forms.DaftarSiswa.TabelCalonSiswa.DataSource, DataTable)
                            End Function)
        ' Rows are compared in order, so 1001 must come before 1002. Both rows must carry IPA
        ' because it is the only major inserted in the constructor.
        Assert.Equal({"1001 Ani 82 IPA", "1002 Budi 82 IPA"}, Listed.Rows.Cast(Of DataRow)().Select(Function(r) r("nis") & " " & r("nama") & " " & r("avg_un") & " " & r("jurusan")))
        ' An entry of Ui.Shown passes only if it contains "tersimpan" or "tambahan"; any other
        ' entry fails the test.
        Assert.Empty(Ui.Shown.Where(Function(m) Not m.Contains("tersimpan") AndAlso Not m.Contains("tambahan")))
    End Sub

    <Fact>
    Public Sub PrestasiAdapterReadsInsertsUpdatesAndDeletes()
        Dim Adapter As New DataSetPrestasiTableAdapters.prestasiTableAdapter
        ' Generated TableAdapter Insert, Update and Delete methods return the number of rows
        ' affected, so 1 means exactly one row was written.
        Assert.Equal(1, Adapter.Insert("KD-PTS-0009", "KD-PSB-0001", "Lomba Pidato", 2011, "Provinsi"))
        ' The first four arguments are the new values and the last five are the row as inserted,
        ' so the update matches only while every column still holds the value it was inserted
        ' with.
        Assert.Equal(1, Adapter.Update("KD-PSB-0001", "Lomba Pidato Bahasa", 2011, "Nasional", "KD-PTS-0009", "KD-PSB-0001", "Lomba Pidato", 2011, "Provinsi"))
        Dim Rows = Adapter.GetData()
        ' Three rows: the one just inserted plus the two that already exist after the
        ' constructor's setup.
        Assert.Equal(3, Rows.Rows.Count)
        ' CONCAT_WS joins the two changed columns with '|', so one scalar checks both of them.
        Assert.Equal("Lomba Pidato Bahasa|Nasional", Db.Scalar("SELECT CONCAT_WS('|', Nama_Prestasi, Tingkat) FROM prestasi WHERE kode_prestasi = 'KD-PTS-0009'"))
        ' Delete also matches on the full current row, so it passes the updated name and level,
        ' not the inserted ones.
        Assert.Equal(1, Adapter.Delete("KD-PTS-0009", "KD-PSB-0001", "Lomba Pidato Bahasa", 2011, "Nasional"))
        ' COUNT(*) is a BIGINT in MySQL, hence the Long 2L. This is the same count as before the
        ' insert.
        Assert.Equal(2L, Db.Scalar("SELECT COUNT(*) FROM prestasi"))
    End Sub

    <Fact>
    Public Sub LaporanSiswaAndWaliAdaptersJoinTheirTables()
        Dim Siswa = New DataSetReportSiswaTableAdapters.LaporanSiswaTableAdapter().GetData()
        Assert.Equal({"Ani", "Budi"}, Siswa.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("nama"))))
        ' Only the first row is checked here; its BiayaDaftar column holds this text, not an
        ' amount.
        Assert.Equal("Telah di bayar", Siswa.Rows(0)("BiayaDaftar"))
        Dim Wali = New DataSetReportWaliTableAdapters.LaporanWaliTableAdapter().GetData()
        Assert.Equal({"Ayah Ani", "Ayah Budi"}, Wali.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("nama_ayah"))))
        ' Both were registered with the parents as guardians, the guardian's income left empty.
        Assert.Equal({3000000, 0}, {Wali(0).penghasilan_ortu, Wali(0).penghasilan_wali})
    End Sub

    ''' <summary>
    ''' The user TableAdapter library and the program each hold a userTableAdapter under the same
    ''' full name, so each is taken from its own assembly and called late-bound.
    ''' </summary>
    <Fact>
    Public Sub UserAdaptersOfLibraryAndProgramReadAndInsert()
        Const Name As String = "PKL_Standar.DataSetReportUserTableAdapters.userTableAdapter"
        ' Assembly.GetType returns Nothing when the name is not found, and CreateInstance then
        ' throws, so a renamed or moved adapter fails at this line.
        Dim LibraryAdapter As Object = Activator.CreateInstance(Reflection.Assembly.Load("PKLStandar.DataSetReportUserTableAdapters").GetType(Name))
        Dim ProgramAdapter As Object = Activator.CreateInstance(GetType(Menu_Utama).Assembly.GetType(Name))
        ' Both variables are typed Object, so Insert, Fill and GetData are bound at run time,
        ' which needs Option Strict Off for this file.
        Assert.Equal(1, LibraryAdapter.Insert("USR-PSB-0002", "KASIR", "RAHASIA", "User Only", Nothing))
        Assert.Equal(1, ProgramAdapter.Insert("USR-PSB-0003", "TAMU", "TAMU", "User Only", Nothing))
        Dim Table As New DataSetReportUser.userDataTable
        ' Fill returns the number of rows loaded: ADMIN plus one row inserted by each adapter.
        ' Each adapter then reads the other's row, which shows both use the same table.
        Assert.Equal(3, ProgramAdapter.Fill(Table))
        Assert.Equal({"ADMIN", "KASIR", "TAMU"}, CType(LibraryAdapter.GetData(), DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("nama_user"))))
    End Sub
End Class
