<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Seting
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabSeting = New Qios.DevSuite.Components.QTabControl()
        Me.TabPageJurusan = New Qios.DevSuite.Components.QTabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CmdTambah = New Qios.DevSuite.Components.QButton()
        Me.ComboCariJurusan = New Qios.DevSuite.Components.QComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtCariJurusan = New System.Windows.Forms.TextBox()
        Me.CmdHapus = New Qios.DevSuite.Components.QButton()
        Me.CmdUpdate = New Qios.DevSuite.Components.QButton()
        Me.CmdSimpan = New Qios.DevSuite.Components.QButton()
        Me.TabelJurusan = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_NamaJurusan = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_IdJurusan = New System.Windows.Forms.TextBox()
        Me.TabPageSeting = New Qios.DevSuite.Components.QTabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TxtUnNonSeleksi = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtPersenSeleksi = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtPersenUjian = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CmdSimpanSeting = New Qios.DevSuite.Components.QButton()
        Me.GrubSetingDatabase = New System.Windows.Forms.GroupBox()
        Me.CmdTestKoneksi = New Qios.DevSuite.Components.QButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtDatabasePass = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtNamaDatabase = New System.Windows.Forms.TextBox()
        Me.txtServerIp = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDatabaseUser = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtTahunAjaran = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtWebsiteUrl = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.OptLunaSilver = New System.Windows.Forms.RadioButton()
        Me.OptLunaBlue = New System.Windows.Forms.RadioButton()
        Me.OptVistaBlack = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.OptKoneksi_Ya = New System.Windows.Forms.RadioButton()
        Me.OptKoneksi_Tidak = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabInfoSekolah = New Qios.DevSuite.Components.QTabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CmdSimpanInfo = New Qios.DevSuite.Components.QButton()
        Me.PictureBoxLogoSekolah = New System.Windows.Forms.PictureBox()
        Me.TxtBiayaTerbilang = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtBiayaPendaftaran = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtKetuaPanitia = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TxtKapalaSekolah = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TabShape = New Qios.DevSuite.Components.QShape()
        CType(Me.TabSeting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSeting.SuspendLayout()
        Me.TabPageJurusan.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPageSeting.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GrubSetingDatabase.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabInfoSekolah.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBoxLogoSekolah, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabSeting
        '
        Me.TabSeting.ActiveTabPage = Me.TabPageJurusan
        Me.TabSeting.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.TabSeting.Controls.Add(Me.TabPageSeting)
        Me.TabSeting.Controls.Add(Me.TabPageJurusan)
        Me.TabSeting.Controls.Add(Me.TabInfoSekolah)
        Me.TabSeting.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabSeting.Location = New System.Drawing.Point(43, 0)
        Me.TabSeting.Name = "TabSeting"
        Me.TabSeting.PersistGuid = New System.Guid("4e7f055e-bf24-409a-9eac-d2a0514459bb")
        Me.TabSeting.Size = New System.Drawing.Size(810, 427)
        Me.TabSeting.TabIndex = 0
        Me.TabSeting.TabStripTopConfiguration.ButtonConfiguration.Appearance.Shape = Me.TabShape
        Me.TabSeting.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(False, False, False, False)
        Me.TabSeting.Text = "QTabControl1"
        '
        'TabPageJurusan
        '
        Me.TabPageJurusan.ButtonOrder = 0
        Me.TabPageJurusan.Controls.Add(Me.GroupBox1)
        Me.TabPageJurusan.Location = New System.Drawing.Point(0, 30)
        Me.TabPageJurusan.Name = "TabPageJurusan"
        Me.TabPageJurusan.PersistGuid = New System.Guid("22c2540d-315f-4fd1-9c7f-eb1be95a23eb")
        Me.TabPageJurusan.Size = New System.Drawing.Size(808, 395)
        Me.TabPageJurusan.Text = "Manage Jurusan"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.CmdTambah)
        Me.GroupBox1.Controls.Add(Me.ComboCariJurusan)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TxtCariJurusan)
        Me.GroupBox1.Controls.Add(Me.CmdHapus)
        Me.GroupBox1.Controls.Add(Me.CmdUpdate)
        Me.GroupBox1.Controls.Add(Me.CmdSimpan)
        Me.GroupBox1.Controls.Add(Me.TabelJurusan)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txt_NamaJurusan)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txt_IdJurusan)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(97, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(618, 277)
        Me.GroupBox1.TabIndex = 36
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Daftar Jurusan"
        '
        'CmdTambah
        '
        Me.CmdTambah.Image = Nothing
        Me.CmdTambah.Location = New System.Drawing.Point(16, 247)
        Me.CmdTambah.Name = "CmdTambah"
        Me.CmdTambah.Size = New System.Drawing.Size(75, 23)
        Me.CmdTambah.TabIndex = 57
        Me.CmdTambah.Text = "Tambah"
        '
        'ComboCariJurusan
        '
        Me.ComboCariJurusan.Items.AddRange(New Object() {"Id Jurusan", "Nama Jurusan"})
        Me.ComboCariJurusan.Location = New System.Drawing.Point(414, 46)
        Me.ComboCariJurusan.Name = "ComboCariJurusan"
        Me.ComboCariJurusan.SelectedIndex = 0
        Me.ComboCariJurusan.SelectedItem = "Id Jurusan"
        Me.ComboCariJurusan.Size = New System.Drawing.Size(183, 21)
        Me.ComboCariJurusan.TabIndex = 56
        Me.ComboCariJurusan.Text = "Id Jurusan"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(314, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 16)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "Berdasarkan"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(314, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 16)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "Cari "
        '
        'TxtCariJurusan
        '
        Me.TxtCariJurusan.Location = New System.Drawing.Point(414, 19)
        Me.TxtCariJurusan.Name = "TxtCariJurusan"
        Me.TxtCariJurusan.Size = New System.Drawing.Size(183, 23)
        Me.TxtCariJurusan.TabIndex = 55
        '
        'CmdHapus
        '
        Me.CmdHapus.Enabled = False
        Me.CmdHapus.Image = Nothing
        Me.CmdHapus.Location = New System.Drawing.Point(259, 247)
        Me.CmdHapus.Name = "CmdHapus"
        Me.CmdHapus.Size = New System.Drawing.Size(75, 23)
        Me.CmdHapus.TabIndex = 49
        Me.CmdHapus.Text = "Hapus"
        '
        'CmdUpdate
        '
        Me.CmdUpdate.Enabled = False
        Me.CmdUpdate.Image = Nothing
        Me.CmdUpdate.Location = New System.Drawing.Point(178, 247)
        Me.CmdUpdate.Name = "CmdUpdate"
        Me.CmdUpdate.Size = New System.Drawing.Size(75, 23)
        Me.CmdUpdate.TabIndex = 50
        Me.CmdUpdate.Text = "Update"
        '
        'CmdSimpan
        '
        Me.CmdSimpan.Enabled = False
        Me.CmdSimpan.Image = Nothing
        Me.CmdSimpan.Location = New System.Drawing.Point(97, 247)
        Me.CmdSimpan.Name = "CmdSimpan"
        Me.CmdSimpan.Size = New System.Drawing.Size(75, 23)
        Me.CmdSimpan.TabIndex = 51
        Me.CmdSimpan.Text = "Simpan"
        '
        'TabelJurusan
        '
        Me.TabelJurusan.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.TabelJurusan.FullRowSelect = True
        Me.TabelJurusan.GridLines = True
        Me.TabelJurusan.Location = New System.Drawing.Point(16, 75)
        Me.TabelJurusan.Name = "TabelJurusan"
        Me.TabelJurusan.Size = New System.Drawing.Size(583, 167)
        Me.TabelJurusan.TabIndex = 21
        Me.TabelJurusan.UseCompatibleStateImageBehavior = False
        Me.TabelJurusan.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Id Jurusan"
        Me.ColumnHeader1.Width = 85
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Nama Jurusan"
        Me.ColumnHeader2.Width = 200
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(14, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Nama Jurusan"
        '
        'txt_NamaJurusan
        '
        Me.txt_NamaJurusan.Enabled = False
        Me.txt_NamaJurusan.Location = New System.Drawing.Point(115, 46)
        Me.txt_NamaJurusan.Name = "txt_NamaJurusan"
        Me.txt_NamaJurusan.Size = New System.Drawing.Size(183, 23)
        Me.txt_NamaJurusan.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(14, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Id Jurusan"
        '
        'txt_IdJurusan
        '
        Me.txt_IdJurusan.Enabled = False
        Me.txt_IdJurusan.Location = New System.Drawing.Point(115, 20)
        Me.txt_IdJurusan.Name = "txt_IdJurusan"
        Me.txt_IdJurusan.Size = New System.Drawing.Size(183, 23)
        Me.txt_IdJurusan.TabIndex = 6
        '
        'TabPageSeting
        '
        Me.TabPageSeting.ButtonOrder = 2
        Me.TabPageSeting.Controls.Add(Me.GroupBox7)
        Me.TabPageSeting.Controls.Add(Me.GroupBox5)
        Me.TabPageSeting.Controls.Add(Me.CmdSimpanSeting)
        Me.TabPageSeting.Controls.Add(Me.GrubSetingDatabase)
        Me.TabPageSeting.Controls.Add(Me.GroupBox4)
        Me.TabPageSeting.Controls.Add(Me.GroupBox3)
        Me.TabPageSeting.Controls.Add(Me.GroupBox2)
        Me.TabPageSeting.Location = New System.Drawing.Point(0, 30)
        Me.TabPageSeting.Name = "TabPageSeting"
        Me.TabPageSeting.PersistGuid = New System.Guid("4ed2a4e2-2184-4843-9ae0-bb6d5546928d")
        Me.TabPageSeting.Size = New System.Drawing.Size(808, 395)
        Me.TabPageSeting.Text = "Pengaturan"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.TxtUnNonSeleksi)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Location = New System.Drawing.Point(34, 289)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(294, 56)
        Me.GroupBox7.TabIndex = 41
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Nilai UN Tanpa Seleksi"
        '
        'TxtUnNonSeleksi
        '
        Me.TxtUnNonSeleksi.Location = New System.Drawing.Point(124, 23)
        Me.TxtUnNonSeleksi.Name = "TxtUnNonSeleksi"
        Me.TxtUnNonSeleksi.Size = New System.Drawing.Size(162, 23)
        Me.TxtUnNonSeleksi.TabIndex = 31
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(5, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 16)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "UN Non Seleksi"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.txtPersenSeleksi)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.TxtPersenUjian)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(343, 23)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(431, 53)
        Me.GroupBox5.TabIndex = 39
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Persentase Perhitungan Nilai"
        '
        'txtPersenSeleksi
        '
        Me.txtPersenSeleksi.Location = New System.Drawing.Point(312, 20)
        Me.txtPersenSeleksi.Name = "txtPersenSeleksi"
        Me.txtPersenSeleksi.Size = New System.Drawing.Size(59, 23)
        Me.txtPersenSeleksi.TabIndex = 34
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(223, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(83, 16)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Nilai Seleksi"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(377, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 16)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "%"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(173, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 16)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "%"
        '
        'TxtPersenUjian
        '
        Me.TxtPersenUjian.Location = New System.Drawing.Point(108, 21)
        Me.TxtPersenUjian.Name = "TxtPersenUjian"
        Me.TxtPersenUjian.Size = New System.Drawing.Size(59, 23)
        Me.TxtPersenUjian.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(25, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 16)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Nilai Ujian"
        '
        'CmdSimpanSeting
        '
        Me.CmdSimpanSeting.Image = Nothing
        Me.CmdSimpanSeting.Location = New System.Drawing.Point(705, 311)
        Me.CmdSimpanSeting.Name = "CmdSimpanSeting"
        Me.CmdSimpanSeting.Size = New System.Drawing.Size(69, 23)
        Me.CmdSimpanSeting.TabIndex = 40
        Me.CmdSimpanSeting.Text = "Simpan"
        '
        'GrubSetingDatabase
        '
        Me.GrubSetingDatabase.BackColor = System.Drawing.Color.Transparent
        Me.GrubSetingDatabase.Controls.Add(Me.CmdTestKoneksi)
        Me.GrubSetingDatabase.Controls.Add(Me.Label13)
        Me.GrubSetingDatabase.Controls.Add(Me.txtDatabasePass)
        Me.GrubSetingDatabase.Controls.Add(Me.Label11)
        Me.GrubSetingDatabase.Controls.Add(Me.Label12)
        Me.GrubSetingDatabase.Controls.Add(Me.txtNamaDatabase)
        Me.GrubSetingDatabase.Controls.Add(Me.txtServerIp)
        Me.GrubSetingDatabase.Controls.Add(Me.Label9)
        Me.GrubSetingDatabase.Controls.Add(Me.Label10)
        Me.GrubSetingDatabase.Controls.Add(Me.txtDatabaseUser)
        Me.GrubSetingDatabase.ForeColor = System.Drawing.Color.Black
        Me.GrubSetingDatabase.Location = New System.Drawing.Point(343, 82)
        Me.GrubSetingDatabase.Name = "GrubSetingDatabase"
        Me.GrubSetingDatabase.Size = New System.Drawing.Size(431, 201)
        Me.GrubSetingDatabase.TabIndex = 37
        Me.GrubSetingDatabase.TabStop = False
        Me.GrubSetingDatabase.Text = "Default Database"
        '
        'CmdTestKoneksi
        '
        Me.CmdTestKoneksi.Image = Nothing
        Me.CmdTestKoneksi.Location = New System.Drawing.Point(183, 171)
        Me.CmdTestKoneksi.Name = "CmdTestKoneksi"
        Me.CmdTestKoneksi.Size = New System.Drawing.Size(162, 23)
        Me.CmdTestKoneksi.TabIndex = 39
        Me.CmdTestKoneksi.Text = "Test Koneksi"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(8, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(416, 32)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "Tentukan default koneksi database yang di gunakan ketika program " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "di jalankan pastikan konfigurasi database anda sesu" & _
            "ai"
        '
        'txtDatabasePass
        '
        Me.txtDatabasePass.Location = New System.Drawing.Point(183, 116)
        Me.txtDatabasePass.Name = "txtDatabasePass"
        Me.txtDatabasePass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtDatabasePass.Size = New System.Drawing.Size(162, 23)
        Me.txtDatabasePass.TabIndex = 37
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(84, 137)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 16)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "Database"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(84, 114)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 16)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "Password"
        '
        'txtNamaDatabase
        '
        Me.txtNamaDatabase.Location = New System.Drawing.Point(183, 142)
        Me.txtNamaDatabase.Name = "txtNamaDatabase"
        Me.txtNamaDatabase.Size = New System.Drawing.Size(162, 23)
        Me.txtNamaDatabase.TabIndex = 35
        '
        'txtServerIp
        '
        Me.txtServerIp.Location = New System.Drawing.Point(183, 64)
        Me.txtServerIp.Name = "txtServerIp"
        Me.txtServerIp.Size = New System.Drawing.Size(162, 23)
        Me.txtServerIp.TabIndex = 33
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(84, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 16)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "User Name"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(84, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 16)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Server Ip"
        '
        'txtDatabaseUser
        '
        Me.txtDatabaseUser.Location = New System.Drawing.Point(183, 90)
        Me.txtDatabaseUser.Name = "txtDatabaseUser"
        Me.txtDatabaseUser.Size = New System.Drawing.Size(162, 23)
        Me.txtDatabaseUser.TabIndex = 31
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.txtTahunAjaran)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.txtWebsiteUrl)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(34, 199)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(294, 84)
        Me.GroupBox4.TabIndex = 38
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Pilihan lain"
        '
        'txtTahunAjaran
        '
        Me.txtTahunAjaran.Location = New System.Drawing.Point(124, 18)
        Me.txtTahunAjaran.Name = "txtTahunAjaran"
        Me.txtTahunAjaran.Size = New System.Drawing.Size(162, 23)
        Me.txtTahunAjaran.TabIndex = 29
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Halaman Website"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(5, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Tahun Ajaran"
        '
        'txtWebsiteUrl
        '
        Me.txtWebsiteUrl.Location = New System.Drawing.Point(124, 44)
        Me.txtWebsiteUrl.Name = "txtWebsiteUrl"
        Me.txtWebsiteUrl.Size = New System.Drawing.Size(162, 23)
        Me.txtWebsiteUrl.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.OptLunaSilver)
        Me.GroupBox3.Controls.Add(Me.OptLunaBlue)
        Me.GroupBox3.Controls.Add(Me.OptVistaBlack)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(34, 109)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(294, 84)
        Me.GroupBox3.TabIndex = 37
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Pilihan Tampilan"
        '
        'OptLunaSilver
        '
        Me.OptLunaSilver.AutoSize = True
        Me.OptLunaSilver.Location = New System.Drawing.Point(197, 46)
        Me.OptLunaSilver.Name = "OptLunaSilver"
        Me.OptLunaSilver.Size = New System.Drawing.Size(84, 19)
        Me.OptLunaSilver.TabIndex = 26
        Me.OptLunaSilver.TabStop = True
        Me.OptLunaSilver.Text = "Silver Putih"
        Me.OptLunaSilver.UseVisualStyleBackColor = True
        '
        'OptLunaBlue
        '
        Me.OptLunaBlue.AutoSize = True
        Me.OptLunaBlue.Location = New System.Drawing.Point(24, 46)
        Me.OptLunaBlue.Name = "OptLunaBlue"
        Me.OptLunaBlue.Size = New System.Drawing.Size(75, 19)
        Me.OptLunaBlue.TabIndex = 24
        Me.OptLunaBlue.TabStop = True
        Me.OptLunaBlue.Text = "Luna Biru"
        Me.OptLunaBlue.UseVisualStyleBackColor = True
        '
        'OptVistaBlack
        '
        Me.OptVistaBlack.AutoSize = True
        Me.OptVistaBlack.Location = New System.Drawing.Point(105, 46)
        Me.OptVistaBlack.Name = "OptVistaBlack"
        Me.OptVistaBlack.Size = New System.Drawing.Size(86, 19)
        Me.OptVistaBlack.TabIndex = 25
        Me.OptVistaBlack.TabStop = True
        Me.OptVistaBlack.Text = "Vista Hitam"
        Me.OptVistaBlack.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(21, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(204, 16)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Default Tema dan Skema Warna"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.OptKoneksi_Ya)
        Me.GroupBox2.Controls.Add(Me.OptKoneksi_Tidak)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(34, 23)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(294, 84)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Pilihan Koneksi"
        '
        'OptKoneksi_Ya
        '
        Me.OptKoneksi_Ya.AutoSize = True
        Me.OptKoneksi_Ya.Location = New System.Drawing.Point(24, 46)
        Me.OptKoneksi_Ya.Name = "OptKoneksi_Ya"
        Me.OptKoneksi_Ya.Size = New System.Drawing.Size(38, 19)
        Me.OptKoneksi_Ya.TabIndex = 24
        Me.OptKoneksi_Ya.TabStop = True
        Me.OptKoneksi_Ya.Text = "Ya"
        Me.OptKoneksi_Ya.UseVisualStyleBackColor = True
        '
        'OptKoneksi_Tidak
        '
        Me.OptKoneksi_Tidak.AutoSize = True
        Me.OptKoneksi_Tidak.Location = New System.Drawing.Point(105, 46)
        Me.OptKoneksi_Tidak.Name = "OptKoneksi_Tidak"
        Me.OptKoneksi_Tidak.Size = New System.Drawing.Size(54, 19)
        Me.OptKoneksi_Tidak.TabIndex = 25
        Me.OptKoneksi_Tidak.TabStop = True
        Me.OptKoneksi_Tidak.Text = "Tidak"
        Me.OptKoneksi_Tidak.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(21, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(238, 16)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Tampilkan pilihan koneksi ketika mulai"
        '
        'TabInfoSekolah
        '
        Me.TabInfoSekolah.ButtonOrder = 1
        Me.TabInfoSekolah.Controls.Add(Me.GroupBox6)
        Me.TabInfoSekolah.Location = New System.Drawing.Point(0, 30)
        Me.TabInfoSekolah.Name = "TabInfoSekolah"
        Me.TabInfoSekolah.PersistGuid = New System.Guid("d23c17e3-a79a-4682-90eb-877dee335422")
        Me.TabInfoSekolah.Size = New System.Drawing.Size(810, 397)
        Me.TabInfoSekolah.Text = "Data Pendaftaran"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.CmdSimpanInfo)
        Me.GroupBox6.Controls.Add(Me.PictureBoxLogoSekolah)
        Me.GroupBox6.Controls.Add(Me.TxtBiayaTerbilang)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.TxtBiayaPendaftaran)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.TxtKetuaPanitia)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.TxtKapalaSekolah)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Location = New System.Drawing.Point(83, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(643, 326)
        Me.GroupBox6.TabIndex = 10
        Me.GroupBox6.TabStop = False
        '
        'CmdSimpanInfo
        '
        Me.CmdSimpanInfo.Image = Nothing
        Me.CmdSimpanInfo.Location = New System.Drawing.Point(550, 291)
        Me.CmdSimpanInfo.Name = "CmdSimpanInfo"
        Me.CmdSimpanInfo.Size = New System.Drawing.Size(75, 23)
        Me.CmdSimpanInfo.TabIndex = 10
        Me.CmdSimpanInfo.Text = "Simpan"
        '
        'PictureBoxLogoSekolah
        '
        Me.PictureBoxLogoSekolah.BackColor = System.Drawing.Color.White
        Me.PictureBoxLogoSekolah.Location = New System.Drawing.Point(208, 174)
        Me.PictureBoxLogoSekolah.Name = "PictureBoxLogoSekolah"
        Me.PictureBoxLogoSekolah.Size = New System.Drawing.Size(197, 141)
        Me.PictureBoxLogoSekolah.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxLogoSekolah.TabIndex = 9
        Me.PictureBoxLogoSekolah.TabStop = False
        '
        'TxtBiayaTerbilang
        '
        Me.TxtBiayaTerbilang.Enabled = False
        Me.TxtBiayaTerbilang.Location = New System.Drawing.Point(208, 105)
        Me.TxtBiayaTerbilang.Multiline = True
        Me.TxtBiayaTerbilang.Name = "TxtBiayaTerbilang"
        Me.TxtBiayaTerbilang.Size = New System.Drawing.Size(418, 63)
        Me.TxtBiayaTerbilang.TabIndex = 8
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(18, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(121, 15)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Nama Kepala Sekolah"
        '
        'TxtBiayaPendaftaran
        '
        Me.TxtBiayaPendaftaran.Location = New System.Drawing.Point(208, 77)
        Me.TxtBiayaPendaftaran.Name = "TxtBiayaPendaftaran"
        Me.TxtBiayaPendaftaran.Size = New System.Drawing.Size(197, 23)
        Me.TxtBiayaPendaftaran.TabIndex = 7
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(18, 52)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(178, 15)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Nama Ketua Panitia Pendaftaran"
        '
        'TxtKetuaPanitia
        '
        Me.TxtKetuaPanitia.Location = New System.Drawing.Point(208, 49)
        Me.TxtKetuaPanitia.Name = "TxtKetuaPanitia"
        Me.TxtKetuaPanitia.Size = New System.Drawing.Size(418, 23)
        Me.TxtKetuaPanitia.TabIndex = 6
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(18, 80)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(102, 15)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Biaya Pendaftaran"
        '
        'TxtKapalaSekolah
        '
        Me.TxtKapalaSekolah.Location = New System.Drawing.Point(208, 21)
        Me.TxtKapalaSekolah.Name = "TxtKapalaSekolah"
        Me.TxtKapalaSekolah.Size = New System.Drawing.Size(418, 23)
        Me.TxtKapalaSekolah.TabIndex = 5
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(18, 108)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(91, 15)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Biaya Terbilang "
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(18, 174)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(78, 15)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Logo Sekolah"
        '
        'TabShape
        '
        Me.TabShape.ClonedBaseShapeType = Qios.DevSuite.Components.QBaseShapeType.SchemeDemi
        '
        'Seting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(896, 427)
        Me.Controls.Add(Me.TabSeting)
        Me.Name = "Seting"
        Me.Text = "Seting"
        CType(Me.TabSeting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSeting.ResumeLayout(False)
        Me.TabPageJurusan.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPageSeting.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GrubSetingDatabase.ResumeLayout(False)
        Me.GrubSetingDatabase.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabInfoSekolah.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBoxLogoSekolah, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabSeting As Qios.DevSuite.Components.QTabControl
    Friend WithEvents TabPageSeting As Qios.DevSuite.Components.QTabPage
    Friend WithEvents TabPageJurusan As Qios.DevSuite.Components.QTabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTahunAjaran As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtWebsiteUrl As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents OptLunaBlue As System.Windows.Forms.RadioButton
    Friend WithEvents OptVistaBlack As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OptKoneksi_Ya As System.Windows.Forms.RadioButton
    Friend WithEvents OptKoneksi_Tidak As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboCariJurusan As Qios.DevSuite.Components.QComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtCariJurusan As System.Windows.Forms.TextBox
    Friend WithEvents CmdHapus As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdUpdate As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdSimpan As Qios.DevSuite.Components.QButton
    Friend WithEvents TabelJurusan As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_NamaJurusan As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_IdJurusan As System.Windows.Forms.TextBox
    Friend WithEvents GrubSetingDatabase As System.Windows.Forms.GroupBox
    Friend WithEvents CmdTestKoneksi As Qios.DevSuite.Components.QButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtDatabasePass As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtNamaDatabase As System.Windows.Forms.TextBox
    Friend WithEvents txtServerIp As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtDatabaseUser As System.Windows.Forms.TextBox
    Friend WithEvents CmdSimpanSeting As Qios.DevSuite.Components.QButton
    Friend WithEvents TabShape As Qios.DevSuite.Components.QShape
    Friend WithEvents OptLunaSilver As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtPersenUjian As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CmdTambah As Qios.DevSuite.Components.QButton
    Friend WithEvents txtPersenSeleksi As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TabInfoSekolah As Qios.DevSuite.Components.QTabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CmdSimpanInfo As Qios.DevSuite.Components.QButton
    Friend WithEvents PictureBoxLogoSekolah As System.Windows.Forms.PictureBox
    Friend WithEvents TxtBiayaTerbilang As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TxtBiayaPendaftaran As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TxtKetuaPanitia As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TxtKapalaSekolah As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtUnNonSeleksi As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
End Class
