Partial Class Pendaftaran
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        ChartArea2 = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Legend2 = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.TabMenu = New Qios.DevSuite.Components.QTabControl()
        Me.TabDataSiswa = New Qios.DevSuite.Components.QTabPage()
        Me.QPanel2 = New Qios.DevSuite.Components.QPanel()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.OptPria = New System.Windows.Forms.RadioButton()
        Me.OptWanita = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.OptSiswaBaru = New System.Windows.Forms.RadioButton()
        Me.OptSiswaPindahan = New System.Windows.Forms.RadioButton()
        Me.Panel_Input = New Qios.DevSuite.Components.QPanel()
        Me.DateTglLahir = New System.Windows.Forms.DateTimePicker()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtAlamatSMP = New Qios.DevSuite.Components.QInputBox()
        Me.ComboJurusan = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CmdGambar = New Qios.DevSuite.Components.QButton()
        Me.BoxFoto = New System.Windows.Forms.PictureBox()
        Me.txtAsalSekolah = New Qios.DevSuite.Components.QInputBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAlamatSiswa = New Qios.DevSuite.Components.QInputBox()
        Me.txtNoInduk = New Qios.DevSuite.Components.QInputBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNamaSiswa = New Qios.DevSuite.Components.QInputBox()
        Me.txtKodePendaftaran = New Qios.DevSuite.Components.QInputBox()
        Me.Panel_Pindahan = New Qios.DevSuite.Components.QPanel()
        Me.txtAlamatAsalPindahan = New Qios.DevSuite.Components.QInputBox()
        Me.ComboKelas = New Qios.DevSuite.Components.QComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtAsalSMAPindahan = New Qios.DevSuite.Components.QInputBox()
        Me.TabNilaiSiswa = New Qios.DevSuite.Components.QTabPage()
        Me.txtTotalNilai = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ChartNilaiSeleksi = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TxtNilaiSeleksi = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ChartNilai = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txt_rata2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt_ips = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_ipa = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt_bi = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_en = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_mtk = New System.Windows.Forms.TextBox()
        Me.TabOrangTua = New Qios.DevSuite.Components.QTabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.opt_wali_orangtua = New System.Windows.Forms.RadioButton()
        Me.opt_wali_ganti = New System.Windows.Forms.RadioButton()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtTotalPenghasilanOrtu = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Combo_anak = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txt_saudara = New System.Windows.Forms.TextBox()
        Me.txt_anak_ke = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txt_alm_ibu = New Qios.DevSuite.Components.QTextBox()
        Me.Combo_pendidikan_ibu = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Combo_agama_ibu = New System.Windows.Forms.ComboBox()
        Me.txt_kerja_ibu = New System.Windows.Forms.TextBox()
        Me.txt_ibu = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txt_alm_ayah = New Qios.DevSuite.Components.QTextBox()
        Me.Combo_pendidikan_ayah = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Combo_agama_ayah = New System.Windows.Forms.ComboBox()
        Me.txt_kerja_ayah = New System.Windows.Forms.TextBox()
        Me.txt_ayah = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TabWali = New Qios.DevSuite.Components.QTabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtPenghasilanWali = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txt_alm_wali = New Qios.DevSuite.Components.QTextBox()
        Me.Combo_pendidikan_wali = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Combo_hubwali = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Combo_Agama_wali = New System.Windows.Forms.ComboBox()
        Me.txt_kerja_wali = New System.Windows.Forms.TextBox()
        Me.txt_wali = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TabSyarat = New Qios.DevSuite.Components.QTabPage()
        Me.GroubCetak = New System.Windows.Forms.GroupBox()
        Me.QPanel4 = New Qios.DevSuite.Components.QPanel()
        Me.CmdCetakKartu = New Qios.DevSuite.Components.QButton()
        Me.ShapeKartu = New Qios.DevSuite.Components.QShape()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.LabelSMPAkhir = New System.Windows.Forms.Label()
        Me.LabelNoIndukAkhir = New System.Windows.Forms.Label()
        Me.LabelNamaAkhir = New System.Windows.Forms.Label()
        Me.CmdCetakKwitansi = New Qios.DevSuite.Components.QButton()
        Me.ShapeKwitansi = New Qios.DevSuite.Components.QShape()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.LabelSMPAwal = New System.Windows.Forms.Label()
        Me.LabelNoIndukAwal = New System.Windows.Forms.Label()
        Me.LabelNamaAwal = New System.Windows.Forms.Label()
        Me.TxtAkhirKdDaftar = New Qios.DevSuite.Components.QTextBox()
        Me.TxtAwalKdDaftar = New Qios.DevSuite.Components.QTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.CheckRegistrasi = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CheckCopyKK = New System.Windows.Forms.CheckBox()
        Me.CheckCopyIjazah = New System.Windows.Forms.CheckBox()
        Me.CheckFoto = New System.Windows.Forms.CheckBox()
        Me.CheckSKHUN = New System.Windows.Forms.CheckBox()
        Me.TabPenerimaan = New Qios.DevSuite.Components.QTabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.FotoInfoSiswa = New System.Windows.Forms.PictureBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.LabelAsalSMP = New System.Windows.Forms.Label()
        Me.LabelTotalNilai = New System.Windows.Forms.Label()
        Me.LabelNamaSiswa = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.QPanel3 = New Qios.DevSuite.Components.QPanel()
        Me.OptBelumDiPutuskan = New System.Windows.Forms.RadioButton()
        Me.OptTerimaSiswa = New System.Windows.Forms.RadioButton()
        Me.OptTolakSiswa = New System.Windows.Forms.RadioButton()
        Me.OptTerimaBersyarat = New System.Windows.Forms.RadioButton()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TxtSyaratDiterima = New Qios.DevSuite.Components.QTextBox()
        Me.TabPrestasi = New Qios.DevSuite.Components.QTabPage()
        Me.QPanel6 = New Qios.DevSuite.Components.QPanel()
        Me.CmdHapusPrestasi = New Qios.DevSuite.Components.QButton()
        Me.CmdTambahPrestasi = New Qios.DevSuite.Components.QButton()
        Me.CmdSimpanPrestasi = New Qios.DevSuite.Components.QButton()
        Me.CmdUpdatePrestasi = New Qios.DevSuite.Components.QButton()
        Me.TxtKdPrestasi = New Qios.DevSuite.Components.QTextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.ComboTingkatPrestasi = New Qios.DevSuite.Components.QComboBox()
        Me.TabelPrestasi = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TxtTahunPrestasi = New Qios.DevSuite.Components.QInputBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TxtNmPrestasi = New Qios.DevSuite.Components.QInputBox()
        Me.TabShape = New Qios.DevSuite.Components.QShape()
        Me.TimerBukaPindahan = New System.Windows.Forms.Timer(Me.components)
        Me.TimerTutupPindahan = New System.Windows.Forms.Timer(Me.components)
        Me.QPanel1 = New Qios.DevSuite.Components.QPanel()
        Me.Combo_cari = New System.Windows.Forms.ComboBox()
        Me.CmdTambah = New Qios.DevSuite.Components.QButton()
        Me.txt_cari = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CmdHapus = New Qios.DevSuite.Components.QButton()
        Me.CmdUpdate = New Qios.DevSuite.Components.QButton()
        Me.CmdSimpan = New Qios.DevSuite.Components.QButton()
        Me.tabel_siswa = New System.Windows.Forms.ListView()
        Me.ColumnKodePendaftaran = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnNoInduk = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnNamaSiswa = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnAlamat = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnJenisKelamin = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnJurusan = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnTanggalLahir = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnSekolahAsal = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuTabel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyKeCetakAwalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyKeCetakAkhirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QPanel5 = New Qios.DevSuite.Components.QPanel()
        Me.CmdKamera = New Qios.DevSuite.Components.QButton()
        CType(Me.TabMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabMenu.SuspendLayout()
        Me.TabDataSiswa.SuspendLayout()
        Me.QPanel2.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel_Input.SuspendLayout()
        CType(Me.BoxFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Pindahan.SuspendLayout()
        Me.TabNilaiSiswa.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.ChartNilaiSeleksi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartNilai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabOrangTua.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabWali.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabSyarat.SuspendLayout()
        Me.GroubCetak.SuspendLayout()
        Me.QPanel4.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPenerimaan.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.FotoInfoSiswa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.QPanel3.SuspendLayout()
        Me.TabPrestasi.SuspendLayout()
        Me.QPanel6.SuspendLayout()
        Me.QPanel1.SuspendLayout()
        Me.ContextMenuTabel.SuspendLayout()
        Me.QPanel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabMenu
        '
        Me.TabMenu.ActiveTabPage = Me.TabDataSiswa
        Me.TabMenu.Appearance.ShowBorders = False
        Me.TabMenu.ColorScheme.TabControlBorder.SetColor("Default", System.Drawing.Color.Transparent, False)
        Me.TabMenu.Configuration.ContentAppearance.Shape = New Qios.DevSuite.Components.QShape(Qios.DevSuite.Components.QBaseShapeType.TabSheetSides)
        Me.TabMenu.Controls.Add(Me.TabDataSiswa)
        Me.TabMenu.Controls.Add(Me.TabNilaiSiswa)
        Me.TabMenu.Controls.Add(Me.TabOrangTua)
        Me.TabMenu.Controls.Add(Me.TabWali)
        Me.TabMenu.Controls.Add(Me.TabSyarat)
        Me.TabMenu.Controls.Add(Me.TabPenerimaan)
        Me.TabMenu.Controls.Add(Me.TabPrestasi)
        Me.TabMenu.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabMenu.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabMenu.Location = New System.Drawing.Point(0, 0)
        Me.TabMenu.Name = "TabMenu"
        Me.TabMenu.PersistGuid = New System.Guid("0743ad81-1e7a-48d6-8bec-bd35bc5efc2d")
        Me.TabMenu.Size = New System.Drawing.Size(808, 278)
        Me.TabMenu.TabIndex = 3
        Me.TabMenu.TabStripTopConfiguration.ButtonConfiguration.Appearance.Shape = Me.TabShape
        Me.TabMenu.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(False, False, False, False)
        Me.TabMenu.Text = "QRibbonCaption1"
        '
        'TabDataSiswa
        '
        Me.TabDataSiswa.ButtonOrder = 0
        Me.TabDataSiswa.Controls.Add(Me.QPanel2)
        Me.TabDataSiswa.Controls.Add(Me.Panel_Input)
        Me.TabDataSiswa.Controls.Add(Me.Panel_Pindahan)
        Me.TabDataSiswa.Location = New System.Drawing.Point(0, 30)
        Me.TabDataSiswa.Name = "TabDataSiswa"
        Me.TabDataSiswa.PersistGuid = New System.Guid("4da0de11-4d11-40a8-912f-c094eaee98f4")
        Me.TabDataSiswa.Size = New System.Drawing.Size(808, 248)
        Me.TabDataSiswa.Text = "Data Siswa Baru"
        '
        'QPanel2
        '
        Me.QPanel2.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Flat
        Me.QPanel2.Appearance.ShowBorders = False
        Me.QPanel2.ColorScheme.PanelBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer)), False)
        Me.QPanel2.ColorScheme.PanelBorder.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QPanel2.Controls.Add(Me.GroupBox15)
        Me.QPanel2.Controls.Add(Me.GroupBox7)
        Me.QPanel2.Location = New System.Drawing.Point(515, 14)
        Me.QPanel2.Name = "QPanel2"
        Me.QPanel2.Size = New System.Drawing.Size(283, 95)
        Me.QPanel2.TabIndex = 32
        Me.QPanel2.Text = "QPanel2"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.OptPria)
        Me.GroupBox15.Controls.Add(Me.OptWanita)
        Me.GroupBox15.Location = New System.Drawing.Point(4, 6)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(272, 41)
        Me.GroupBox15.TabIndex = 41
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Jenis Kelamin"
        '
        'OptPria
        '
        Me.OptPria.AutoSize = True
        Me.OptPria.BackColor = System.Drawing.Color.Transparent
        Me.OptPria.Location = New System.Drawing.Point(15, 16)
        Me.OptPria.Name = "OptPria"
        Me.OptPria.Size = New System.Drawing.Size(75, 19)
        Me.OptPria.TabIndex = 31
        Me.OptPria.TabStop = True
        Me.OptPria.Text = "Laki - laki"
        Me.OptPria.UseVisualStyleBackColor = False
        '
        'OptWanita
        '
        Me.OptWanita.AutoSize = True
        Me.OptWanita.BackColor = System.Drawing.Color.Transparent
        Me.OptWanita.Location = New System.Drawing.Point(144, 16)
        Me.OptWanita.Name = "OptWanita"
        Me.OptWanita.Size = New System.Drawing.Size(86, 19)
        Me.OptWanita.TabIndex = 32
        Me.OptWanita.TabStop = True
        Me.OptWanita.Text = "Perempuan"
        Me.OptWanita.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.OptSiswaBaru)
        Me.GroupBox7.Controls.Add(Me.OptSiswaPindahan)
        Me.GroupBox7.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.GroupBox7.Location = New System.Drawing.Point(4, 47)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(272, 41)
        Me.GroupBox7.TabIndex = 44
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Jenis Pendaftaran"
        '
        'OptSiswaBaru
        '
        Me.OptSiswaBaru.AutoSize = True
        Me.OptSiswaBaru.BackColor = System.Drawing.Color.Transparent
        Me.OptSiswaBaru.Location = New System.Drawing.Point(15, 15)
        Me.OptSiswaBaru.Name = "OptSiswaBaru"
        Me.OptSiswaBaru.Size = New System.Drawing.Size(92, 23)
        Me.OptSiswaBaru.TabIndex = 36
        Me.OptSiswaBaru.TabStop = True
        Me.OptSiswaBaru.Text = "Siswa Baru"
        Me.OptSiswaBaru.UseVisualStyleBackColor = False
        '
        'OptSiswaPindahan
        '
        Me.OptSiswaPindahan.AutoSize = True
        Me.OptSiswaPindahan.BackColor = System.Drawing.Color.Transparent
        Me.OptSiswaPindahan.Location = New System.Drawing.Point(143, 15)
        Me.OptSiswaPindahan.Name = "OptSiswaPindahan"
        Me.OptSiswaPindahan.Size = New System.Drawing.Size(121, 23)
        Me.OptSiswaPindahan.TabIndex = 37
        Me.OptSiswaPindahan.TabStop = True
        Me.OptSiswaPindahan.Text = "Siswa Pindahan"
        Me.OptSiswaPindahan.UseVisualStyleBackColor = False
        '
        'Panel_Input
        '
        Me.Panel_Input.Appearance.ShowBorders = False
        Me.Panel_Input.ColorScheme.PanelBorder.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.Panel_Input.Controls.Add(Me.CmdKamera)
        Me.Panel_Input.Controls.Add(Me.DateTglLahir)
        Me.Panel_Input.Controls.Add(Me.Label29)
        Me.Panel_Input.Controls.Add(Me.txtAlamatSMP)
        Me.Panel_Input.Controls.Add(Me.ComboJurusan)
        Me.Panel_Input.Controls.Add(Me.Label11)
        Me.Panel_Input.Controls.Add(Me.CmdGambar)
        Me.Panel_Input.Controls.Add(Me.BoxFoto)
        Me.Panel_Input.Controls.Add(Me.txtAsalSekolah)
        Me.Panel_Input.Controls.Add(Me.Label6)
        Me.Panel_Input.Controls.Add(Me.Label5)
        Me.Panel_Input.Controls.Add(Me.txtAlamatSiswa)
        Me.Panel_Input.Controls.Add(Me.txtNoInduk)
        Me.Panel_Input.Controls.Add(Me.Label4)
        Me.Panel_Input.Controls.Add(Me.Label3)
        Me.Panel_Input.Controls.Add(Me.Label2)
        Me.Panel_Input.Controls.Add(Me.Label1)
        Me.Panel_Input.Controls.Add(Me.txtNamaSiswa)
        Me.Panel_Input.Controls.Add(Me.txtKodePendaftaran)
        Me.Panel_Input.Location = New System.Drawing.Point(6, 12)
        Me.Panel_Input.Name = "Panel_Input"
        Me.Panel_Input.Size = New System.Drawing.Size(503, 226)
        Me.Panel_Input.TabIndex = 0
        Me.Panel_Input.Text = "QPanel1"
        '
        'DateTglLahir
        '
        Me.DateTglLahir.CustomFormat = "dd/MM/yyyy"
        Me.DateTglLahir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTglLahir.Location = New System.Drawing.Point(132, 78)
        Me.DateTglLahir.Name = "DateTglLahir"
        Me.DateTglLahir.Size = New System.Drawing.Size(186, 23)
        Me.DateTglLahir.TabIndex = 23
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label29.Location = New System.Drawing.Point(9, 79)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(91, 19)
        Me.Label29.TabIndex = 40
        Me.Label29.Text = "Tanggal Lahir"
        '
        'txtAlamatSMP
        '
        Me.txtAlamatSMP.Location = New System.Drawing.Point(132, 178)
        Me.txtAlamatSMP.Multiline = True
        Me.txtAlamatSMP.Name = "txtAlamatSMP"
        Me.txtAlamatSMP.Size = New System.Drawing.Size(186, 41)
        Me.txtAlamatSMP.TabIndex = 27
        '
        'ComboJurusan
        '
        Me.ComboJurusan.FormattingEnabled = True
        Me.ComboJurusan.ItemHeight = 15
        Me.ComboJurusan.Location = New System.Drawing.Point(132, 152)
        Me.ComboJurusan.Name = "ComboJurusan"
        Me.ComboJurusan.Size = New System.Drawing.Size(186, 23)
        Me.ComboJurusan.TabIndex = 26
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label11.Location = New System.Drawing.Point(9, 153)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 19)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Pilih Jurusan"
        '
        'CmdGambar
        '
        Me.CmdGambar.Image = Nothing
        Me.CmdGambar.Location = New System.Drawing.Point(325, 196)
        Me.CmdGambar.Name = "CmdGambar"
        Me.CmdGambar.Size = New System.Drawing.Size(73, 23)
        Me.CmdGambar.TabIndex = 26
        Me.CmdGambar.Text = "Pilih Foto"
        '
        'BoxFoto
        '
        Me.BoxFoto.BackColor = System.Drawing.Color.White
        Me.BoxFoto.Location = New System.Drawing.Point(325, 8)
        Me.BoxFoto.Name = "BoxFoto"
        Me.BoxFoto.Size = New System.Drawing.Size(168, 182)
        Me.BoxFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BoxFoto.TabIndex = 33
        Me.BoxFoto.TabStop = False
        '
        'txtAsalSekolah
        '
        Me.txtAsalSekolah.Location = New System.Drawing.Point(132, 128)
        Me.txtAsalSekolah.Name = "txtAsalSekolah"
        Me.txtAsalSekolah.Size = New System.Drawing.Size(186, 21)
        Me.txtAsalSekolah.TabIndex = 25
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label6.Location = New System.Drawing.Point(9, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 19)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Asal SMP/MTS"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label5.Location = New System.Drawing.Point(9, 178)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 19)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Alamat Asal SMP"
        '
        'txtAlamatSiswa
        '
        Me.txtAlamatSiswa.Location = New System.Drawing.Point(132, 104)
        Me.txtAlamatSiswa.Name = "txtAlamatSiswa"
        Me.txtAlamatSiswa.Size = New System.Drawing.Size(186, 21)
        Me.txtAlamatSiswa.TabIndex = 24
        '
        'txtNoInduk
        '
        Me.txtNoInduk.Location = New System.Drawing.Point(132, 30)
        Me.txtNoInduk.Name = "txtNoInduk"
        Me.txtNoInduk.Size = New System.Drawing.Size(186, 21)
        Me.txtNoInduk.TabIndex = 22
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label4.Location = New System.Drawing.Point(9, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 19)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Nama Siswa"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label3.Location = New System.Drawing.Point(9, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 19)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "No Induk"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label2.Location = New System.Drawing.Point(9, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 19)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Alamat Siswa"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label1.Location = New System.Drawing.Point(9, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 19)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Kode Pendaftaran"
        '
        'txtNamaSiswa
        '
        Me.txtNamaSiswa.Location = New System.Drawing.Point(132, 54)
        Me.txtNamaSiswa.Name = "txtNamaSiswa"
        Me.txtNamaSiswa.Size = New System.Drawing.Size(186, 21)
        Me.txtNamaSiswa.TabIndex = 21
        '
        'txtKodePendaftaran
        '
        Me.txtKodePendaftaran.Enabled = False
        Me.txtKodePendaftaran.Location = New System.Drawing.Point(132, 6)
        Me.txtKodePendaftaran.Name = "txtKodePendaftaran"
        Me.txtKodePendaftaran.Size = New System.Drawing.Size(186, 21)
        Me.txtKodePendaftaran.TabIndex = 20
        '
        'Panel_Pindahan
        '
        Me.Panel_Pindahan.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Flat
        Me.Panel_Pindahan.Appearance.ShowBorders = False
        Me.Panel_Pindahan.ColorScheme.PanelBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer)), False)
        Me.Panel_Pindahan.ColorScheme.PanelBorder.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.Panel_Pindahan.Controls.Add(Me.txtAlamatAsalPindahan)
        Me.Panel_Pindahan.Controls.Add(Me.ComboKelas)
        Me.Panel_Pindahan.Controls.Add(Me.Label35)
        Me.Panel_Pindahan.Controls.Add(Me.Label8)
        Me.Panel_Pindahan.Controls.Add(Me.Label10)
        Me.Panel_Pindahan.Controls.Add(Me.txtAsalSMAPindahan)
        Me.Panel_Pindahan.Location = New System.Drawing.Point(515, 115)
        Me.Panel_Pindahan.Name = "Panel_Pindahan"
        Me.Panel_Pindahan.Size = New System.Drawing.Size(283, 123)
        Me.Panel_Pindahan.TabIndex = 1
        Me.Panel_Pindahan.Text = "QPanel2"
        '
        'txtAlamatAsalPindahan
        '
        Me.txtAlamatAsalPindahan.Location = New System.Drawing.Point(7, 72)
        Me.txtAlamatAsalPindahan.Multiline = True
        Me.txtAlamatAsalPindahan.Name = "txtAlamatAsalPindahan"
        Me.txtAlamatAsalPindahan.Size = New System.Drawing.Size(267, 44)
        Me.txtAlamatAsalPindahan.TabIndex = 30
        '
        'ComboKelas
        '
        Me.ComboKelas.Items.AddRange(New Object() {"Kelas X", "Kelas XI", "Kelas XII"})
        Me.ComboKelas.Location = New System.Drawing.Point(127, 31)
        Me.ComboKelas.Name = "ComboKelas"
        Me.ComboKelas.Size = New System.Drawing.Size(149, 21)
        Me.ComboKelas.TabIndex = 29
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label35.Location = New System.Drawing.Point(4, 50)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(114, 19)
        Me.Label35.TabIndex = 33
        Me.Label35.Text = "Alamat Asal SMA"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label8.Location = New System.Drawing.Point(4, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 19)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Kelas / Tingkatan"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label10.Location = New System.Drawing.Point(5, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 19)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Asal SMA / SMK"
        '
        'txtAsalSMAPindahan
        '
        Me.txtAsalSMAPindahan.Location = New System.Drawing.Point(127, 6)
        Me.txtAsalSMAPindahan.Name = "txtAsalSMAPindahan"
        Me.txtAsalSMAPindahan.Size = New System.Drawing.Size(149, 21)
        Me.txtAsalSMAPindahan.TabIndex = 28
        '
        'TabNilaiSiswa
        '
        Me.TabNilaiSiswa.ButtonOrder = 2
        Me.TabNilaiSiswa.Controls.Add(Me.txtTotalNilai)
        Me.TabNilaiSiswa.Controls.Add(Me.Label41)
        Me.TabNilaiSiswa.Controls.Add(Me.GroupBox8)
        Me.TabNilaiSiswa.Controls.Add(Me.ChartNilai)
        Me.TabNilaiSiswa.Controls.Add(Me.GroupBox1)
        Me.TabNilaiSiswa.Location = New System.Drawing.Point(0, 30)
        Me.TabNilaiSiswa.Name = "TabNilaiSiswa"
        Me.TabNilaiSiswa.PersistGuid = New System.Guid("c115e7cb-054a-456d-808b-aed3cb81010d")
        Me.TabNilaiSiswa.Size = New System.Drawing.Size(808, 248)
        Me.TabNilaiSiswa.Text = "Data Nilai Siswa"
        '
        'txtTotalNilai
        '
        Me.txtTotalNilai.Enabled = False
        Me.txtTotalNilai.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.txtTotalNilai.Location = New System.Drawing.Point(645, 214)
        Me.txtTotalNilai.MaxLength = 3
        Me.txtTotalNilai.Name = "txtTotalNilai"
        Me.txtTotalNilai.Size = New System.Drawing.Size(140, 23)
        Me.txtTotalNilai.TabIndex = 19
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label41.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label41.Location = New System.Drawing.Point(562, 215)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(76, 19)
        Me.Label41.TabIndex = 26
        Me.Label41.Text = "Total Nilai :"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.ChartNilaiSeleksi)
        Me.GroupBox8.Controls.Add(Me.TxtNilaiSeleksi)
        Me.GroupBox8.Controls.Add(Me.Label7)
        Me.GroupBox8.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.GroupBox8.Location = New System.Drawing.Point(564, 8)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(221, 201)
        Me.GroupBox8.TabIndex = 15
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Nilai Ujian Seleksi"
        '
        'ChartNilaiSeleksi
        '
        ChartArea1.Name = "ChartArea1"
        Me.ChartNilaiSeleksi.ChartAreas.Add(ChartArea1)
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.ChartNilaiSeleksi.Legends.Add(Legend1)
        Me.ChartNilaiSeleksi.Location = New System.Drawing.Point(11, 48)
        Me.ChartNilaiSeleksi.Name = "ChartNilaiSeleksi"
        Series1.ChartArea = "ChartArea1"
        Series1.Legend = "Legend1"
        Series1.Name = "Nilai Seleksi"
        Me.ChartNilaiSeleksi.Series.Add(Series1)
        Me.ChartNilaiSeleksi.Size = New System.Drawing.Size(199, 147)
        Me.ChartNilaiSeleksi.TabIndex = 25
        Me.ChartNilaiSeleksi.Text = "Chart1"
        '
        'TxtNilaiSeleksi
        '
        Me.TxtNilaiSeleksi.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.TxtNilaiSeleksi.Location = New System.Drawing.Point(132, 21)
        Me.TxtNilaiSeleksi.MaxLength = 3
        Me.TxtNilaiSeleksi.Name = "TxtNilaiSeleksi"
        Me.TxtNilaiSeleksi.Size = New System.Drawing.Size(78, 23)
        Me.TxtNilaiSeleksi.TabIndex = 18
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.Location = New System.Drawing.Point(7, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 19)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Hasil Nilai Seleksi :"
        '
        'ChartNilai
        '
        ChartArea2.Area3DStyle.Enable3D = True
        ChartArea2.Name = "ChartArea1"
        Me.ChartNilai.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.ChartNilai.Legends.Add(Legend2)
        Me.ChartNilai.Location = New System.Drawing.Point(20, 121)
        Me.ChartNilai.Name = "ChartNilai"
        Series2.ChartArea = "ChartArea1"
        Series2.Legend = "Legend1"
        Series2.Name = "Nilai Siswa"
        Me.ChartNilai.Series.Add(Series2)
        Me.ChartNilai.Size = New System.Drawing.Size(535, 116)
        Me.ChartNilai.TabIndex = 14
        Me.ChartNilai.Text = "Chart1"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.txt_rata2)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txt_ips)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txt_ipa)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txt_bi)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txt_en)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.txt_mtk)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(20, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(535, 106)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Nilai Ujian Nasional"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label36.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label36.Location = New System.Drawing.Point(300, 75)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(104, 19)
        Me.Label36.TabIndex = 23
        Me.Label36.Text = "Nilai Rata - rata"
        '
        'txt_rata2
        '
        Me.txt_rata2.Enabled = False
        Me.txt_rata2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.txt_rata2.Location = New System.Drawing.Point(407, 72)
        Me.txt_rata2.Name = "txt_rata2"
        Me.txt_rata2.Size = New System.Drawing.Size(106, 23)
        Me.txt_rata2.TabIndex = 17
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.Location = New System.Drawing.Point(300, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(28, 19)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "IPS"
        '
        'txt_ips
        '
        Me.txt_ips.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.txt_ips.Location = New System.Drawing.Point(331, 47)
        Me.txt_ips.Name = "txt_ips"
        Me.txt_ips.Size = New System.Drawing.Size(182, 23)
        Me.txt_ips.TabIndex = 16
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label14.Location = New System.Drawing.Point(300, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(30, 19)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "IPA"
        '
        'txt_ipa
        '
        Me.txt_ipa.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.txt_ipa.Location = New System.Drawing.Point(332, 21)
        Me.txt_ipa.Name = "txt_ipa"
        Me.txt_ipa.Size = New System.Drawing.Size(182, 23)
        Me.txt_ipa.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label13.Location = New System.Drawing.Point(10, 49)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(115, 19)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Bahasa Indonesia"
        '
        'txt_bi
        '
        Me.txt_bi.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.txt_bi.Location = New System.Drawing.Point(131, 47)
        Me.txt_bi.Name = "txt_bi"
        Me.txt_bi.Size = New System.Drawing.Size(163, 23)
        Me.txt_bi.TabIndex = 13
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.Location = New System.Drawing.Point(10, 74)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(98, 19)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Bahasa Inggris"
        '
        'txt_en
        '
        Me.txt_en.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.txt_en.Location = New System.Drawing.Point(131, 72)
        Me.txt_en.Name = "txt_en"
        Me.txt_en.Size = New System.Drawing.Size(163, 23)
        Me.txt_en.TabIndex = 14
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label16.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label16.Location = New System.Drawing.Point(10, 25)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 19)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Matematika"
        '
        'txt_mtk
        '
        Me.txt_mtk.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.txt_mtk.Location = New System.Drawing.Point(131, 22)
        Me.txt_mtk.Name = "txt_mtk"
        Me.txt_mtk.Size = New System.Drawing.Size(163, 23)
        Me.txt_mtk.TabIndex = 12
        '
        'TabOrangTua
        '
        Me.TabOrangTua.ButtonOrder = 3
        Me.TabOrangTua.Controls.Add(Me.GroupBox6)
        Me.TabOrangTua.Controls.Add(Me.GroupBox4)
        Me.TabOrangTua.Controls.Add(Me.GroupBox3)
        Me.TabOrangTua.Controls.Add(Me.GroupBox2)
        Me.TabOrangTua.Location = New System.Drawing.Point(0, 30)
        Me.TabOrangTua.Name = "TabOrangTua"
        Me.TabOrangTua.PersistGuid = New System.Guid("f626942c-22f7-428e-862c-59fa14624f04")
        Me.TabOrangTua.Size = New System.Drawing.Size(808, 248)
        Me.TabOrangTua.Text = "Data Orang Tua"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.opt_wali_orangtua)
        Me.GroupBox6.Controls.Add(Me.opt_wali_ganti)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 173)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(788, 67)
        Me.GroupBox6.TabIndex = 20
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Peringatan"
        '
        'opt_wali_orangtua
        '
        Me.opt_wali_orangtua.AutoSize = True
        Me.opt_wali_orangtua.Checked = True
        Me.opt_wali_orangtua.Location = New System.Drawing.Point(9, 38)
        Me.opt_wali_orangtua.Name = "opt_wali_orangtua"
        Me.opt_wali_orangtua.Size = New System.Drawing.Size(38, 19)
        Me.opt_wali_orangtua.TabIndex = 13
        Me.opt_wali_orangtua.TabStop = True
        Me.opt_wali_orangtua.Text = "Ya"
        Me.opt_wali_orangtua.UseVisualStyleBackColor = True
        '
        'opt_wali_ganti
        '
        Me.opt_wali_ganti.AutoSize = True
        Me.opt_wali_ganti.Location = New System.Drawing.Point(82, 38)
        Me.opt_wali_ganti.Name = "opt_wali_ganti"
        Me.opt_wali_ganti.Size = New System.Drawing.Size(54, 19)
        Me.opt_wali_ganti.TabIndex = 14
        Me.opt_wali_ganti.Text = "Tidak"
        Me.opt_wali_ganti.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(625, 15)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "Perwalian siswa dilaksanakan oleh Orang tua siswa sendiri pilih Option ""Tidak"" j" & _
            "ika siswa mempunyai wali pengganti !"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.txtTotalPenghasilanOrtu)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Combo_anak)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.txt_saudara)
        Me.GroupBox4.Controls.Add(Me.txt_anak_ke)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Location = New System.Drawing.Point(582, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(215, 170)
        Me.GroupBox4.TabIndex = 19
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Informasi Siswa dalam keluarga"
        '
        'txtTotalPenghasilanOrtu
        '
        Me.txtTotalPenghasilanOrtu.Location = New System.Drawing.Point(15, 139)
        Me.txtTotalPenghasilanOrtu.Name = "txtTotalPenghasilanOrtu"
        Me.txtTotalPenghasilanOrtu.Size = New System.Drawing.Size(186, 23)
        Me.txtTotalPenghasilanOrtu.TabIndex = 7
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(12, 105)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(163, 30)
        Me.Label45.TabIndex = 6
        Me.Label45.Text = "Total Penghasilan Orang Tua " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Perbulan :"
        '
        'Combo_anak
        '
        Me.Combo_anak.FormattingEnabled = True
        Me.Combo_anak.Items.AddRange(New Object() {"Kandung", "Angkat", "Anak Asuh"})
        Me.Combo_anak.Location = New System.Drawing.Point(15, 75)
        Me.Combo_anak.Name = "Combo_anak"
        Me.Combo_anak.Size = New System.Drawing.Size(186, 23)
        Me.Combo_anak.TabIndex = 5
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(12, 54)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(144, 15)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "Status  siswa sebagai anak"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(130, 27)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(28, 15)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Dari"
        '
        'txt_saudara
        '
        Me.txt_saudara.Location = New System.Drawing.Point(170, 26)
        Me.txt_saudara.Name = "txt_saudara"
        Me.txt_saudara.Size = New System.Drawing.Size(31, 23)
        Me.txt_saudara.TabIndex = 2
        Me.txt_saudara.Text = "1"
        '
        'txt_anak_ke
        '
        Me.txt_anak_ke.Location = New System.Drawing.Point(92, 26)
        Me.txt_anak_ke.Name = "txt_anak_ke"
        Me.txt_anak_ke.Size = New System.Drawing.Size(32, 23)
        Me.txt_anak_ke.TabIndex = 1
        Me.txt_anak_ke.Text = "1"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(12, 27)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(79, 15)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Siswa anak ke"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.txt_alm_ibu)
        Me.GroupBox3.Controls.Add(Me.Combo_pendidikan_ibu)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Combo_agama_ibu)
        Me.GroupBox3.Controls.Add(Me.txt_kerja_ibu)
        Me.GroupBox3.Controls.Add(Me.txt_ibu)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Location = New System.Drawing.Point(295, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(280, 169)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Informasi Ibu Siswa"
        '
        'txt_alm_ibu
        '
        Me.txt_alm_ibu.Location = New System.Drawing.Point(90, 47)
        Me.txt_alm_ibu.Multiline = True
        Me.txt_alm_ibu.Name = "txt_alm_ibu"
        Me.txt_alm_ibu.Size = New System.Drawing.Size(170, 33)
        Me.txt_alm_ibu.TabIndex = 17
        '
        'Combo_pendidikan_ibu
        '
        Me.Combo_pendidikan_ibu.FormattingEnabled = True
        Me.Combo_pendidikan_ibu.ItemHeight = 15
        Me.Combo_pendidikan_ibu.Items.AddRange(New Object() {"SD", "SMP", "SMA /Sederajat", "D2", "D3", "S1", "S2", "S3"})
        Me.Combo_pendidikan_ibu.Location = New System.Drawing.Point(90, 136)
        Me.Combo_pendidikan_ibu.Name = "Combo_pendidikan_ibu"
        Me.Combo_pendidikan_ibu.Size = New System.Drawing.Size(170, 23)
        Me.Combo_pendidikan_ibu.TabIndex = 16
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(11, 136)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(66, 15)
        Me.Label38.TabIndex = 13
        Me.Label38.Text = "Pendidikan"
        '
        'Combo_agama_ibu
        '
        Me.Combo_agama_ibu.FormattingEnabled = True
        Me.Combo_agama_ibu.Items.AddRange(New Object() {"Islam", "Kristen", "Katolik", "Hindu", "Budha"})
        Me.Combo_agama_ibu.Location = New System.Drawing.Point(90, 109)
        Me.Combo_agama_ibu.Name = "Combo_agama_ibu"
        Me.Combo_agama_ibu.Size = New System.Drawing.Size(121, 23)
        Me.Combo_agama_ibu.TabIndex = 15
        '
        'txt_kerja_ibu
        '
        Me.txt_kerja_ibu.Location = New System.Drawing.Point(90, 83)
        Me.txt_kerja_ibu.Name = "txt_kerja_ibu"
        Me.txt_kerja_ibu.Size = New System.Drawing.Size(170, 23)
        Me.txt_kerja_ibu.TabIndex = 14
        '
        'txt_ibu
        '
        Me.txt_ibu.Location = New System.Drawing.Point(90, 20)
        Me.txt_ibu.Name = "txt_ibu"
        Me.txt_ibu.Size = New System.Drawing.Size(170, 23)
        Me.txt_ibu.TabIndex = 12
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(13, 111)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 15)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "Agama"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(13, 21)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(59, 15)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Nama Ibu"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(13, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 15)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Alamat "
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(13, 86)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(58, 15)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Pekerjaan"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.txt_alm_ayah)
        Me.GroupBox2.Controls.Add(Me.Combo_pendidikan_ayah)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Combo_agama_ayah)
        Me.GroupBox2.Controls.Add(Me.txt_kerja_ayah)
        Me.GroupBox2.Controls.Add(Me.txt_ayah)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 170)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Informasi Ayah Siswa"
        '
        'txt_alm_ayah
        '
        Me.txt_alm_ayah.Location = New System.Drawing.Point(90, 46)
        Me.txt_alm_ayah.Multiline = True
        Me.txt_alm_ayah.Name = "txt_alm_ayah"
        Me.txt_alm_ayah.Size = New System.Drawing.Size(170, 33)
        Me.txt_alm_ayah.TabIndex = 13
        '
        'Combo_pendidikan_ayah
        '
        Me.Combo_pendidikan_ayah.FormattingEnabled = True
        Me.Combo_pendidikan_ayah.ItemHeight = 15
        Me.Combo_pendidikan_ayah.Items.AddRange(New Object() {"SD", "SMP", "SMA /Sederajat", "D2", "D3", "S1", "S2", "S3"})
        Me.Combo_pendidikan_ayah.Location = New System.Drawing.Point(91, 135)
        Me.Combo_pendidikan_ayah.Name = "Combo_pendidikan_ayah"
        Me.Combo_pendidikan_ayah.Size = New System.Drawing.Size(170, 23)
        Me.Combo_pendidikan_ayah.TabIndex = 12
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(12, 135)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(66, 15)
        Me.Label37.TabIndex = 11
        Me.Label37.Text = "Pendidikan"
        '
        'Combo_agama_ayah
        '
        Me.Combo_agama_ayah.FormattingEnabled = True
        Me.Combo_agama_ayah.ItemHeight = 15
        Me.Combo_agama_ayah.Items.AddRange(New Object() {"Islam", "Kristen", "Katolik", "Hindu", "Budha"})
        Me.Combo_agama_ayah.Location = New System.Drawing.Point(91, 108)
        Me.Combo_agama_ayah.Name = "Combo_agama_ayah"
        Me.Combo_agama_ayah.Size = New System.Drawing.Size(121, 23)
        Me.Combo_agama_ayah.TabIndex = 10
        '
        'txt_kerja_ayah
        '
        Me.txt_kerja_ayah.Location = New System.Drawing.Point(91, 82)
        Me.txt_kerja_ayah.Name = "txt_kerja_ayah"
        Me.txt_kerja_ayah.Size = New System.Drawing.Size(170, 23)
        Me.txt_kerja_ayah.TabIndex = 9
        '
        'txt_ayah
        '
        Me.txt_ayah.Location = New System.Drawing.Point(91, 20)
        Me.txt_ayah.Name = "txt_ayah"
        Me.txt_ayah.Size = New System.Drawing.Size(170, 23)
        Me.txt_ayah.TabIndex = 7
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(14, 109)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 15)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Agama"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(14, 45)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 15)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "Alamat "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(14, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 15)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Nama Ayah"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(14, 87)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 15)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Pekerjaan"
        '
        'TabWali
        '
        Me.TabWali.ButtonOrder = 4
        Me.TabWali.Controls.Add(Me.GroupBox5)
        Me.TabWali.Location = New System.Drawing.Point(0, 30)
        Me.TabWali.Name = "TabWali"
        Me.TabWali.PersistGuid = New System.Guid("661d392b-f819-46cd-a12a-0c5f8604957d")
        Me.TabWali.Size = New System.Drawing.Size(808, 248)
        Me.TabWali.Text = "Data Wali Siswa"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.txtPenghasilanWali)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.txt_alm_wali)
        Me.GroupBox5.Controls.Add(Me.Combo_pendidikan_wali)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.Combo_hubwali)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Combo_Agama_wali)
        Me.GroupBox5.Controls.Add(Me.txt_kerja_wali)
        Me.GroupBox5.Controls.Add(Me.txt_wali)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(8, 9)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(789, 182)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Informasi Wali Siswa"
        '
        'txtPenghasilanWali
        '
        Me.txtPenghasilanWali.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.txtPenghasilanWali.Location = New System.Drawing.Point(569, 78)
        Me.txtPenghasilanWali.Name = "txtPenghasilanWali"
        Me.txtPenghasilanWali.Size = New System.Drawing.Size(200, 23)
        Me.txtPenghasilanWali.TabIndex = 16
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(349, 74)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(214, 19)
        Me.Label49.TabIndex = 15
        Me.Label49.Text = "Penghasilan Wali Siswa Perbulan :"
        '
        'txt_alm_wali
        '
        Me.txt_alm_wali.Location = New System.Drawing.Point(96, 52)
        Me.txt_alm_wali.Multiline = True
        Me.txt_alm_wali.Name = "txt_alm_wali"
        Me.txt_alm_wali.Size = New System.Drawing.Size(240, 55)
        Me.txt_alm_wali.TabIndex = 14
        '
        'Combo_pendidikan_wali
        '
        Me.Combo_pendidikan_wali.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Combo_pendidikan_wali.FormattingEnabled = True
        Me.Combo_pendidikan_wali.Items.AddRange(New Object() {"SD", "SMP", "SMA /Sederajat", "D2", "D3", "S1", "S2", "S3"})
        Me.Combo_pendidikan_wali.Location = New System.Drawing.Point(569, 26)
        Me.Combo_pendidikan_wali.Name = "Combo_pendidikan_wali"
        Me.Combo_pendidikan_wali.Size = New System.Drawing.Size(200, 23)
        Me.Combo_pendidikan_wali.TabIndex = 11
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label39.Location = New System.Drawing.Point(349, 26)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(129, 19)
        Me.Label39.TabIndex = 13
        Me.Label39.Text = "Pendidikan Terakhir"
        '
        'Combo_hubwali
        '
        Me.Combo_hubwali.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Combo_hubwali.FormattingEnabled = True
        Me.Combo_hubwali.Items.AddRange(New Object() {"Paman", "Kakek", "Kakak", "Sepupu", "Saudara"})
        Me.Combo_hubwali.Location = New System.Drawing.Point(569, 52)
        Me.Combo_hubwali.Name = "Combo_hubwali"
        Me.Combo_hubwali.Size = New System.Drawing.Size(200, 23)
        Me.Combo_hubwali.TabIndex = 12
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label34.Location = New System.Drawing.Point(349, 50)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(160, 19)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "Hubungan dengan siswa"
        '
        'Combo_Agama_wali
        '
        Me.Combo_Agama_wali.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Combo_Agama_wali.FormattingEnabled = True
        Me.Combo_Agama_wali.Items.AddRange(New Object() {"Islam", "Kristen", "Katolik", "Hindu", "Budha"})
        Me.Combo_Agama_wali.Location = New System.Drawing.Point(96, 138)
        Me.Combo_Agama_wali.Name = "Combo_Agama_wali"
        Me.Combo_Agama_wali.Size = New System.Drawing.Size(240, 23)
        Me.Combo_Agama_wali.TabIndex = 10
        '
        'txt_kerja_wali
        '
        Me.txt_kerja_wali.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.txt_kerja_wali.Location = New System.Drawing.Point(96, 111)
        Me.txt_kerja_wali.Name = "txt_kerja_wali"
        Me.txt_kerja_wali.Size = New System.Drawing.Size(240, 23)
        Me.txt_kerja_wali.TabIndex = 9
        '
        'txt_wali
        '
        Me.txt_wali.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.txt_wali.Location = New System.Drawing.Point(96, 26)
        Me.txt_wali.Name = "txt_wali"
        Me.txt_wali.Size = New System.Drawing.Size(240, 23)
        Me.txt_wali.TabIndex = 7
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label30.Location = New System.Drawing.Point(16, 136)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(52, 19)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "Agama"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label31.Location = New System.Drawing.Point(15, 49)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(56, 19)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "Alamat "
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label32.Location = New System.Drawing.Point(15, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(75, 19)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Nama Wali"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label33.Location = New System.Drawing.Point(15, 111)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(68, 19)
        Me.Label33.TabIndex = 5
        Me.Label33.Text = "Pekerjaan"
        '
        'TabSyarat
        '
        Me.TabSyarat.ButtonOrder = 5
        Me.TabSyarat.Controls.Add(Me.GroubCetak)
        Me.TabSyarat.Controls.Add(Me.GroupBox10)
        Me.TabSyarat.Controls.Add(Me.GroupBox9)
        Me.TabSyarat.Location = New System.Drawing.Point(0, 30)
        Me.TabSyarat.Name = "TabSyarat"
        Me.TabSyarat.PersistGuid = New System.Guid("c8308dba-1d1f-42e3-9248-0587c60eb6df")
        Me.TabSyarat.Size = New System.Drawing.Size(808, 248)
        Me.TabSyarat.Text = "Syarat Pendaftaran"
        '
        'GroubCetak
        '
        Me.GroubCetak.BackColor = System.Drawing.Color.Transparent
        Me.GroubCetak.Controls.Add(Me.QPanel4)
        Me.GroubCetak.Location = New System.Drawing.Point(271, 6)
        Me.GroubCetak.Name = "GroubCetak"
        Me.GroubCetak.Size = New System.Drawing.Size(523, 230)
        Me.GroubCetak.TabIndex = 8
        Me.GroubCetak.TabStop = False
        Me.GroubCetak.Text = "Cetak Kwitansi Pendaftaran"
        '
        'QPanel4
        '
        Me.QPanel4.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Flat
        Me.QPanel4.Appearance.ShowBorders = False
        Me.QPanel4.ColorScheme.PanelBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QPanel4.Controls.Add(Me.CmdCetakKartu)
        Me.QPanel4.Controls.Add(Me.GroupBox14)
        Me.QPanel4.Controls.Add(Me.CmdCetakKwitansi)
        Me.QPanel4.Controls.Add(Me.GroupBox13)
        Me.QPanel4.Controls.Add(Me.TxtAkhirKdDaftar)
        Me.QPanel4.Controls.Add(Me.TxtAwalKdDaftar)
        Me.QPanel4.Controls.Add(Me.Label44)
        Me.QPanel4.Controls.Add(Me.Label43)
        Me.QPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.QPanel4.Location = New System.Drawing.Point(3, 19)
        Me.QPanel4.Name = "QPanel4"
        Me.QPanel4.Size = New System.Drawing.Size(517, 208)
        Me.QPanel4.TabIndex = 6
        Me.QPanel4.Text = "QPanel4"
        '
        'CmdCetakKartu
        '
        Me.CmdCetakKartu.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Gradient
        Me.CmdCetakKartu.Appearance.BorderWidth = 0
        Me.CmdCetakKartu.Appearance.Shape = Me.ShapeKartu
        Me.CmdCetakKartu.ColorScheme.ButtonBackground2.SetColor("LunaBlue", System.Drawing.Color.DarkGray, False)
        Me.CmdCetakKartu.Image = Nothing
        Me.CmdCetakKartu.Location = New System.Drawing.Point(97, 115)
        Me.CmdCetakKartu.Name = "CmdCetakKartu"
        Me.CmdCetakKartu.Size = New System.Drawing.Size(72, 72)
        Me.CmdCetakKartu.TabIndex = 9
        Me.CmdCetakKartu.Text = "Kartu Seleksi"
        '
        'ShapeKartu
        '
        Me.ShapeKartu.BaseShapeType = Qios.DevSuite.Components.QBaseShapeType.Rectangle
        Me.ShapeKartu.ContentBounds = New System.Drawing.Rectangle(0, 0, 52, 72)
        Me.ShapeKartu.FocusPointAnchor = System.Windows.Forms.AnchorStyles.Left
        Me.ShapeKartu.Items.Add(New Qios.DevSuite.Components.QShapeItem(0.0!, 0.0!, (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), True))
        Me.ShapeKartu.Items.Add(New Qios.DevSuite.Components.QShapeItem(36.0!, 0.0!, 83.0!, 0.0!, 83.0!, 72.0!, (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), True))
        Me.ShapeKartu.Items.Add(New Qios.DevSuite.Components.QShapeItem(36.0!, 72.0!, (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), True))
        Me.ShapeKartu.Items.Add(New Qios.DevSuite.Components.QShapeItem(0.0!, 72.0!, (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), True))
        Me.ShapeKartu.Size = New System.Drawing.Size(72, 72)
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox14.Controls.Add(Me.LabelSMPAkhir)
        Me.GroupBox14.Controls.Add(Me.LabelNoIndukAkhir)
        Me.GroupBox14.Controls.Add(Me.LabelNamaAkhir)
        Me.GroupBox14.Location = New System.Drawing.Point(193, 105)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(303, 90)
        Me.GroupBox14.TabIndex = 8
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Informasi Kode Daftar Akhir Cetak"
        '
        'LabelSMPAkhir
        '
        Me.LabelSMPAkhir.AutoSize = True
        Me.LabelSMPAkhir.BackColor = System.Drawing.Color.Transparent
        Me.LabelSMPAkhir.Location = New System.Drawing.Point(15, 63)
        Me.LabelSMPAkhir.Name = "LabelSMPAkhir"
        Me.LabelSMPAkhir.Size = New System.Drawing.Size(121, 15)
        Me.LabelSMPAkhir.TabIndex = 14
        Me.LabelSMPAkhir.Text = "Asal SMP Siswa         : "
        '
        'LabelNoIndukAkhir
        '
        Me.LabelNoIndukAkhir.AutoSize = True
        Me.LabelNoIndukAkhir.BackColor = System.Drawing.Color.Transparent
        Me.LabelNoIndukAkhir.Location = New System.Drawing.Point(15, 44)
        Me.LabelNoIndukAkhir.Name = "LabelNoIndukAkhir"
        Me.LabelNoIndukAkhir.Size = New System.Drawing.Size(122, 15)
        Me.LabelNoIndukAkhir.TabIndex = 13
        Me.LabelNoIndukAkhir.Text = "Nomor Induk Siswa  : "
        '
        'LabelNamaAkhir
        '
        Me.LabelNamaAkhir.AutoSize = True
        Me.LabelNamaAkhir.BackColor = System.Drawing.Color.Transparent
        Me.LabelNamaAkhir.Location = New System.Drawing.Point(15, 24)
        Me.LabelNamaAkhir.Name = "LabelNamaAkhir"
        Me.LabelNamaAkhir.Size = New System.Drawing.Size(123, 15)
        Me.LabelNamaAkhir.TabIndex = 12
        Me.LabelNamaAkhir.Text = "Nama Calon Siswa    : "
        '
        'CmdCetakKwitansi
        '
        Me.CmdCetakKwitansi.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Gradient
        Me.CmdCetakKwitansi.Appearance.BorderWidth = 0
        Me.CmdCetakKwitansi.Appearance.Shape = Me.ShapeKwitansi
        Me.CmdCetakKwitansi.ColorScheme.ButtonBackground2.SetColor("LunaBlue", System.Drawing.Color.DarkGray, False)
        Me.CmdCetakKwitansi.Image = Nothing
        Me.CmdCetakKwitansi.Location = New System.Drawing.Point(17, 115)
        Me.CmdCetakKwitansi.Name = "CmdCetakKwitansi"
        Me.CmdCetakKwitansi.Size = New System.Drawing.Size(72, 72)
        Me.CmdCetakKwitansi.TabIndex = 5
        Me.CmdCetakKwitansi.Text = "Cetak Kwitansi"
        '
        'ShapeKwitansi
        '
        Me.ShapeKwitansi.BaseShapeType = Qios.DevSuite.Components.QBaseShapeType.Rectangle
        Me.ShapeKwitansi.ContentBounds = New System.Drawing.Rectangle(11, 0, 61, 72)
        Me.ShapeKwitansi.FocusPoint = New System.Drawing.Point(72, 0)
        Me.ShapeKwitansi.FocusPointAnchor = System.Windows.Forms.AnchorStyles.Left
        Me.ShapeKwitansi.Items.Add(New Qios.DevSuite.Components.QShapeItem(72.0!, 0.0!, (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), True))
        Me.ShapeKwitansi.Items.Add(New Qios.DevSuite.Components.QShapeItem(36.0!, 0.0!, -11.0!, 0.0!, -11.0!, 72.0!, (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), True))
        Me.ShapeKwitansi.Items.Add(New Qios.DevSuite.Components.QShapeItem(36.0!, 72.0!, (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), True))
        Me.ShapeKwitansi.Items.Add(New Qios.DevSuite.Components.QShapeItem(72.0!, 72.0!, (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), True))
        Me.ShapeKwitansi.Size = New System.Drawing.Size(72, 72)
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.LabelSMPAwal)
        Me.GroupBox13.Controls.Add(Me.LabelNoIndukAwal)
        Me.GroupBox13.Controls.Add(Me.LabelNamaAwal)
        Me.GroupBox13.Location = New System.Drawing.Point(194, 5)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(303, 95)
        Me.GroupBox13.TabIndex = 7
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Informasi Kode Daftar Awal Cetak"
        '
        'LabelSMPAwal
        '
        Me.LabelSMPAwal.AutoSize = True
        Me.LabelSMPAwal.BackColor = System.Drawing.Color.Transparent
        Me.LabelSMPAwal.Location = New System.Drawing.Point(14, 62)
        Me.LabelSMPAwal.Name = "LabelSMPAwal"
        Me.LabelSMPAwal.Size = New System.Drawing.Size(121, 15)
        Me.LabelSMPAwal.TabIndex = 11
        Me.LabelSMPAwal.Text = "Asal SMP Siswa         : "
        '
        'LabelNoIndukAwal
        '
        Me.LabelNoIndukAwal.AutoSize = True
        Me.LabelNoIndukAwal.BackColor = System.Drawing.Color.Transparent
        Me.LabelNoIndukAwal.Location = New System.Drawing.Point(14, 43)
        Me.LabelNoIndukAwal.Name = "LabelNoIndukAwal"
        Me.LabelNoIndukAwal.Size = New System.Drawing.Size(122, 15)
        Me.LabelNoIndukAwal.TabIndex = 10
        Me.LabelNoIndukAwal.Text = "Nomor Induk Siswa  : "
        '
        'LabelNamaAwal
        '
        Me.LabelNamaAwal.AutoSize = True
        Me.LabelNamaAwal.BackColor = System.Drawing.Color.Transparent
        Me.LabelNamaAwal.Location = New System.Drawing.Point(14, 23)
        Me.LabelNamaAwal.Name = "LabelNamaAwal"
        Me.LabelNamaAwal.Size = New System.Drawing.Size(123, 15)
        Me.LabelNamaAwal.TabIndex = 9
        Me.LabelNamaAwal.Text = "Nama Calon Siswa    : "
        '
        'TxtAkhirKdDaftar
        '
        Me.TxtAkhirKdDaftar.Enabled = False
        Me.TxtAkhirKdDaftar.Location = New System.Drawing.Point(17, 77)
        Me.TxtAkhirKdDaftar.Name = "TxtAkhirKdDaftar"
        Me.TxtAkhirKdDaftar.Size = New System.Drawing.Size(150, 21)
        Me.TxtAkhirKdDaftar.TabIndex = 6
        '
        'TxtAwalKdDaftar
        '
        Me.TxtAwalKdDaftar.Enabled = False
        Me.TxtAwalKdDaftar.Location = New System.Drawing.Point(17, 28)
        Me.TxtAwalKdDaftar.Name = "TxtAwalKdDaftar"
        Me.TxtAwalKdDaftar.Size = New System.Drawing.Size(150, 21)
        Me.TxtAwalKdDaftar.TabIndex = 5
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Location = New System.Drawing.Point(15, 57)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(154, 15)
        Me.Label44.TabIndex = 4
        Me.Label44.Text = "Sampai dengan Kode Daftar"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(15, 9)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(157, 15)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "Cetak dari Kode Pendaftaran"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.CheckRegistrasi)
        Me.GroupBox10.Location = New System.Drawing.Point(10, 137)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(254, 99)
        Me.GroupBox10.TabIndex = 7
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Syarat Administratif"
        '
        'CheckRegistrasi
        '
        Me.CheckRegistrasi.AutoSize = True
        Me.CheckRegistrasi.Checked = True
        Me.CheckRegistrasi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckRegistrasi.Location = New System.Drawing.Point(46, 47)
        Me.CheckRegistrasi.Name = "CheckRegistrasi"
        Me.CheckRegistrasi.Size = New System.Drawing.Size(146, 19)
        Me.CheckRegistrasi.TabIndex = 6
        Me.CheckRegistrasi.Text = "Registrasi Pendaftaran "
        Me.CheckRegistrasi.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.CheckCopyKK)
        Me.GroupBox9.Controls.Add(Me.CheckCopyIjazah)
        Me.GroupBox9.Controls.Add(Me.CheckFoto)
        Me.GroupBox9.Controls.Add(Me.CheckSKHUN)
        Me.GroupBox9.Location = New System.Drawing.Point(11, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(254, 126)
        Me.GroupBox9.TabIndex = 6
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Syarat Akademik"
        '
        'CheckCopyKK
        '
        Me.CheckCopyKK.AutoSize = True
        Me.CheckCopyKK.Location = New System.Drawing.Point(45, 99)
        Me.CheckCopyKK.Name = "CheckCopyKK"
        Me.CheckCopyKK.Size = New System.Drawing.Size(158, 19)
        Me.CheckCopyKK.TabIndex = 3
        Me.CheckCopyKK.Text = "FotoCopy Kartu Keluarga"
        Me.CheckCopyKK.UseVisualStyleBackColor = True
        '
        'CheckCopyIjazah
        '
        Me.CheckCopyIjazah.AutoSize = True
        Me.CheckCopyIjazah.Location = New System.Drawing.Point(44, 19)
        Me.CheckCopyIjazah.Name = "CheckCopyIjazah"
        Me.CheckCopyIjazah.Size = New System.Drawing.Size(163, 19)
        Me.CheckCopyIjazah.TabIndex = 0
        Me.CheckCopyIjazah.Text = "3 Lembar FotoCopy Ijazah"
        Me.CheckCopyIjazah.UseVisualStyleBackColor = True
        '
        'CheckFoto
        '
        Me.CheckFoto.AutoSize = True
        Me.CheckFoto.Location = New System.Drawing.Point(45, 46)
        Me.CheckFoto.Name = "CheckFoto"
        Me.CheckFoto.Size = New System.Drawing.Size(122, 19)
        Me.CheckFoto.TabIndex = 1
        Me.CheckFoto.Text = "3 Lembar Foto 3x4"
        Me.CheckFoto.UseVisualStyleBackColor = True
        '
        'CheckSKHUN
        '
        Me.CheckSKHUN.AutoSize = True
        Me.CheckSKHUN.Location = New System.Drawing.Point(45, 73)
        Me.CheckSKHUN.Name = "CheckSKHUN"
        Me.CheckSKHUN.Size = New System.Drawing.Size(120, 19)
        Me.CheckSKHUN.TabIndex = 2
        Me.CheckSKHUN.Text = "FotoCopy SKHUN"
        Me.CheckSKHUN.UseVisualStyleBackColor = True
        '
        'TabPenerimaan
        '
        Me.TabPenerimaan.ButtonOrder = 6
        Me.TabPenerimaan.Controls.Add(Me.GroupBox11)
        Me.TabPenerimaan.Location = New System.Drawing.Point(0, 30)
        Me.TabPenerimaan.Name = "TabPenerimaan"
        Me.TabPenerimaan.PersistGuid = New System.Guid("e6245797-fd05-4299-82a7-715850b8249a")
        Me.TabPenerimaan.Size = New System.Drawing.Size(808, 248)
        Me.TabPenerimaan.Text = "Penerimaan Siswa"
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.FotoInfoSiswa)
        Me.GroupBox11.Controls.Add(Me.GroupBox12)
        Me.GroupBox11.Controls.Add(Me.QPanel3)
        Me.GroupBox11.Controls.Add(Me.Label42)
        Me.GroupBox11.Controls.Add(Me.TxtSyaratDiterima)
        Me.GroupBox11.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(779, 229)
        Me.GroupBox11.TabIndex = 9
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Penerimaan Siswa"
        '
        'FotoInfoSiswa
        '
        Me.FotoInfoSiswa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FotoInfoSiswa.BackColor = System.Drawing.Color.White
        Me.FotoInfoSiswa.Location = New System.Drawing.Point(684, 22)
        Me.FotoInfoSiswa.Name = "FotoInfoSiswa"
        Me.FotoInfoSiswa.Size = New System.Drawing.Size(83, 84)
        Me.FotoInfoSiswa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FotoInfoSiswa.TabIndex = 7
        Me.FotoInfoSiswa.TabStop = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.LabelAsalSMP)
        Me.GroupBox12.Controls.Add(Me.LabelTotalNilai)
        Me.GroupBox12.Controls.Add(Me.LabelNamaSiswa)
        Me.GroupBox12.Controls.Add(Me.Label48)
        Me.GroupBox12.Controls.Add(Me.Label47)
        Me.GroupBox12.Controls.Add(Me.Label46)
        Me.GroupBox12.Location = New System.Drawing.Point(385, 12)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(296, 95)
        Me.GroupBox12.TabIndex = 6
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Info Siswa"
        '
        'LabelAsalSMP
        '
        Me.LabelAsalSMP.AutoSize = True
        Me.LabelAsalSMP.Location = New System.Drawing.Point(124, 67)
        Me.LabelAsalSMP.Name = "LabelAsalSMP"
        Me.LabelAsalSMP.Size = New System.Drawing.Size(88, 15)
        Me.LabelAsalSMP.TabIndex = 5
        Me.LabelAsalSMP.Text = "Asal SMP Siswa"
        '
        'LabelTotalNilai
        '
        Me.LabelTotalNilai.AutoSize = True
        Me.LabelTotalNilai.Location = New System.Drawing.Point(124, 45)
        Me.LabelTotalNilai.Name = "LabelTotalNilai"
        Me.LabelTotalNilai.Size = New System.Drawing.Size(13, 15)
        Me.LabelTotalNilai.TabIndex = 4
        Me.LabelTotalNilai.Text = "0"
        '
        'LabelNamaSiswa
        '
        Me.LabelNamaSiswa.AutoSize = True
        Me.LabelNamaSiswa.Location = New System.Drawing.Point(124, 22)
        Me.LabelNamaSiswa.Name = "LabelNamaSiswa"
        Me.LabelNamaSiswa.Size = New System.Drawing.Size(71, 15)
        Me.LabelNamaSiswa.TabIndex = 3
        Me.LabelNamaSiswa.Text = "Nama Siswa"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(10, 67)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(106, 15)
        Me.Label48.TabIndex = 2
        Me.Label48.Text = "Asal SMP Siswa     :"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 45)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(106, 15)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "Total Nilai              :"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(10, 22)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(107, 15)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "Nama Siswa           :"
        '
        'QPanel3
        '
        Me.QPanel3.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Gradient2
        Me.QPanel3.ColorScheme.PanelBorder.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QPanel3.Controls.Add(Me.OptBelumDiPutuskan)
        Me.QPanel3.Controls.Add(Me.OptTerimaSiswa)
        Me.QPanel3.Controls.Add(Me.OptTolakSiswa)
        Me.QPanel3.Controls.Add(Me.OptTerimaBersyarat)
        Me.QPanel3.Location = New System.Drawing.Point(10, 21)
        Me.QPanel3.Name = "QPanel3"
        Me.QPanel3.Size = New System.Drawing.Size(376, 67)
        Me.QPanel3.TabIndex = 5
        Me.QPanel3.Text = "QPanel3"
        '
        'OptBelumDiPutuskan
        '
        Me.OptBelumDiPutuskan.AutoSize = True
        Me.OptBelumDiPutuskan.BackColor = System.Drawing.Color.Transparent
        Me.OptBelumDiPutuskan.Checked = True
        Me.OptBelumDiPutuskan.Location = New System.Drawing.Point(148, 34)
        Me.OptBelumDiPutuskan.Name = "OptBelumDiPutuskan"
        Me.OptBelumDiPutuskan.Size = New System.Drawing.Size(124, 19)
        Me.OptBelumDiPutuskan.TabIndex = 3
        Me.OptBelumDiPutuskan.TabStop = True
        Me.OptBelumDiPutuskan.Text = "Belum di Putuskan"
        Me.OptBelumDiPutuskan.UseVisualStyleBackColor = False
        '
        'OptTerimaSiswa
        '
        Me.OptTerimaSiswa.AutoSize = True
        Me.OptTerimaSiswa.BackColor = System.Drawing.Color.Transparent
        Me.OptTerimaSiswa.Location = New System.Drawing.Point(13, 12)
        Me.OptTerimaSiswa.Name = "OptTerimaSiswa"
        Me.OptTerimaSiswa.Size = New System.Drawing.Size(102, 19)
        Me.OptTerimaSiswa.TabIndex = 0
        Me.OptTerimaSiswa.TabStop = True
        Me.OptTerimaSiswa.Text = "Siswa Diterima"
        Me.OptTerimaSiswa.UseVisualStyleBackColor = False
        '
        'OptTolakSiswa
        '
        Me.OptTolakSiswa.AutoSize = True
        Me.OptTolakSiswa.BackColor = System.Drawing.Color.Transparent
        Me.OptTolakSiswa.Location = New System.Drawing.Point(13, 37)
        Me.OptTolakSiswa.Name = "OptTolakSiswa"
        Me.OptTolakSiswa.Size = New System.Drawing.Size(94, 19)
        Me.OptTolakSiswa.TabIndex = 1
        Me.OptTolakSiswa.TabStop = True
        Me.OptTolakSiswa.Text = "Siswa Ditolak"
        Me.OptTolakSiswa.UseVisualStyleBackColor = False
        '
        'OptTerimaBersyarat
        '
        Me.OptTerimaBersyarat.AutoSize = True
        Me.OptTerimaBersyarat.BackColor = System.Drawing.Color.Transparent
        Me.OptTerimaBersyarat.Location = New System.Drawing.Point(148, 11)
        Me.OptTerimaBersyarat.Name = "OptTerimaBersyarat"
        Me.OptTerimaBersyarat.Size = New System.Drawing.Size(153, 19)
        Me.OptTerimaBersyarat.TabIndex = 2
        Me.OptTerimaBersyarat.TabStop = True
        Me.OptTerimaBersyarat.Text = "Siswa Diterima Bersyarat"
        Me.OptTerimaBersyarat.UseVisualStyleBackColor = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 92)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(207, 15)
        Me.Label42.TabIndex = 4
        Me.Label42.Text = "Persyaratan Khusus Penerimaan Siswa"
        '
        'TxtSyaratDiterima
        '
        Me.TxtSyaratDiterima.Enabled = False
        Me.TxtSyaratDiterima.Location = New System.Drawing.Point(9, 113)
        Me.TxtSyaratDiterima.Multiline = True
        Me.TxtSyaratDiterima.Name = "TxtSyaratDiterima"
        Me.TxtSyaratDiterima.Size = New System.Drawing.Size(758, 107)
        Me.TxtSyaratDiterima.TabIndex = 3
        '
        'TabPrestasi
        '
        Me.TabPrestasi.ButtonOrder = 1
        Me.TabPrestasi.Controls.Add(Me.QPanel6)
        Me.TabPrestasi.Controls.Add(Me.TxtKdPrestasi)
        Me.TabPrestasi.Controls.Add(Me.Label52)
        Me.TabPrestasi.Controls.Add(Me.ComboTingkatPrestasi)
        Me.TabPrestasi.Controls.Add(Me.TabelPrestasi)
        Me.TabPrestasi.Controls.Add(Me.Label51)
        Me.TabPrestasi.Controls.Add(Me.TxtTahunPrestasi)
        Me.TabPrestasi.Controls.Add(Me.Label50)
        Me.TabPrestasi.Controls.Add(Me.Label40)
        Me.TabPrestasi.Controls.Add(Me.TxtNmPrestasi)
        Me.TabPrestasi.Location = New System.Drawing.Point(0, 30)
        Me.TabPrestasi.Name = "TabPrestasi"
        Me.TabPrestasi.PersistGuid = New System.Guid("120fcd75-8489-4116-b746-b41423806c95")
        Me.TabPrestasi.Size = New System.Drawing.Size(808, 248)
        Me.TabPrestasi.Text = "Data Prestasi Siswa"
        '
        'QPanel6
        '
        Me.QPanel6.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Gradient2
        Me.QPanel6.ColorScheme.PanelBorder.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QPanel6.Controls.Add(Me.CmdHapusPrestasi)
        Me.QPanel6.Controls.Add(Me.CmdTambahPrestasi)
        Me.QPanel6.Controls.Add(Me.CmdSimpanPrestasi)
        Me.QPanel6.Controls.Add(Me.CmdUpdatePrestasi)
        Me.QPanel6.Location = New System.Drawing.Point(307, 178)
        Me.QPanel6.Name = "QPanel6"
        Me.QPanel6.Size = New System.Drawing.Size(494, 52)
        Me.QPanel6.TabIndex = 14
        Me.QPanel6.Text = "QPanel6"
        '
        'CmdHapusPrestasi
        '
        Me.CmdHapusPrestasi.Enabled = False
        Me.CmdHapusPrestasi.Image = Nothing
        Me.CmdHapusPrestasi.Location = New System.Drawing.Point(419, 14)
        Me.CmdHapusPrestasi.Name = "CmdHapusPrestasi"
        Me.CmdHapusPrestasi.Size = New System.Drawing.Size(65, 23)
        Me.CmdHapusPrestasi.TabIndex = 9
        Me.CmdHapusPrestasi.Text = "Hapus"
        '
        'CmdTambahPrestasi
        '
        Me.CmdTambahPrestasi.Enabled = False
        Me.CmdTambahPrestasi.Image = Nothing
        Me.CmdTambahPrestasi.Location = New System.Drawing.Point(211, 14)
        Me.CmdTambahPrestasi.Name = "CmdTambahPrestasi"
        Me.CmdTambahPrestasi.Size = New System.Drawing.Size(65, 23)
        Me.CmdTambahPrestasi.TabIndex = 7
        Me.CmdTambahPrestasi.Text = "Tambah"
        '
        'CmdSimpanPrestasi
        '
        Me.CmdSimpanPrestasi.Enabled = False
        Me.CmdSimpanPrestasi.Image = Nothing
        Me.CmdSimpanPrestasi.Location = New System.Drawing.Point(280, 14)
        Me.CmdSimpanPrestasi.Name = "CmdSimpanPrestasi"
        Me.CmdSimpanPrestasi.Size = New System.Drawing.Size(65, 23)
        Me.CmdSimpanPrestasi.TabIndex = 8
        Me.CmdSimpanPrestasi.Text = "Simpan"
        '
        'CmdUpdatePrestasi
        '
        Me.CmdUpdatePrestasi.Enabled = False
        Me.CmdUpdatePrestasi.Image = Nothing
        Me.CmdUpdatePrestasi.Location = New System.Drawing.Point(350, 14)
        Me.CmdUpdatePrestasi.Name = "CmdUpdatePrestasi"
        Me.CmdUpdatePrestasi.Size = New System.Drawing.Size(65, 23)
        Me.CmdUpdatePrestasi.TabIndex = 10
        Me.CmdUpdatePrestasi.Text = "Update"
        '
        'TxtKdPrestasi
        '
        Me.TxtKdPrestasi.Enabled = False
        Me.TxtKdPrestasi.Location = New System.Drawing.Point(118, 18)
        Me.TxtKdPrestasi.Name = "TxtKdPrestasi"
        Me.TxtKdPrestasi.Size = New System.Drawing.Size(183, 21)
        Me.TxtKdPrestasi.TabIndex = 13
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(25, 18)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(77, 15)
        Me.Label52.TabIndex = 12
        Me.Label52.Text = "Kode Prestasi"
        '
        'ComboTingkatPrestasi
        '
        Me.ComboTingkatPrestasi.Enabled = False
        Me.ComboTingkatPrestasi.Items.AddRange(New Object() {"RT", "RW", "Desa", "Kecamatan", "Kabupaten", "Provinsi", "Nasional", "Internasional"})
        Me.ComboTingkatPrestasi.Location = New System.Drawing.Point(118, 182)
        Me.ComboTingkatPrestasi.Name = "ComboTingkatPrestasi"
        Me.ComboTingkatPrestasi.Size = New System.Drawing.Size(183, 21)
        Me.ComboTingkatPrestasi.TabIndex = 11
        '
        'TabelPrestasi
        '
        Me.TabelPrestasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TabelPrestasi.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.TabelPrestasi.FullRowSelect = True
        Me.TabelPrestasi.GridLines = True
        Me.TabelPrestasi.Location = New System.Drawing.Point(307, 17)
        Me.TabelPrestasi.MultiSelect = False
        Me.TabelPrestasi.Name = "TabelPrestasi"
        Me.TabelPrestasi.Size = New System.Drawing.Size(494, 155)
        Me.TabelPrestasi.TabIndex = 6
        Me.TabelPrestasi.UseCompatibleStateImageBehavior = False
        Me.TabelPrestasi.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Kode Prestasi"
        Me.ColumnHeader4.Width = 102
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Nama Prestasi"
        Me.ColumnHeader1.Width = 182
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Tingkatan Prestasi"
        Me.ColumnHeader2.Width = 118
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Tahun Prestasi"
        Me.ColumnHeader3.Width = 91
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(25, 209)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(70, 15)
        Me.Label51.TabIndex = 5
        Me.Label51.Text = "Pada Tahun"
        '
        'TxtTahunPrestasi
        '
        Me.TxtTahunPrestasi.Enabled = False
        Me.TxtTahunPrestasi.Location = New System.Drawing.Point(118, 209)
        Me.TxtTahunPrestasi.Name = "TxtTahunPrestasi"
        Me.TxtTahunPrestasi.Size = New System.Drawing.Size(183, 21)
        Me.TxtTahunPrestasi.TabIndex = 4
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Location = New System.Drawing.Point(25, 182)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(90, 15)
        Me.Label50.TabIndex = 3
        Me.Label50.Text = "Tingkat Prestasi"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(25, 43)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(82, 15)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Nama Prestasi"
        '
        'TxtNmPrestasi
        '
        Me.TxtNmPrestasi.Enabled = False
        Me.TxtNmPrestasi.Location = New System.Drawing.Point(118, 45)
        Me.TxtNmPrestasi.Multiline = True
        Me.TxtNmPrestasi.Name = "TxtNmPrestasi"
        Me.TxtNmPrestasi.Size = New System.Drawing.Size(183, 131)
        Me.TxtNmPrestasi.TabIndex = 0
        '
        'TabShape
        '
        Me.TabShape.ClonedBaseShapeType = Qios.DevSuite.Components.QBaseShapeType.RoundedRectangle
        '
        'TimerBukaPindahan
        '
        Me.TimerBukaPindahan.Interval = 1
        '
        'TimerTutupPindahan
        '
        Me.TimerTutupPindahan.Interval = 1
        '
        'QPanel1
        '
        Me.QPanel1.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Gradient2
        Me.QPanel1.Appearance.ShowBorders = False
        Me.QPanel1.Controls.Add(Me.Combo_cari)
        Me.QPanel1.Controls.Add(Me.CmdTambah)
        Me.QPanel1.Controls.Add(Me.txt_cari)
        Me.QPanel1.Controls.Add(Me.Label17)
        Me.QPanel1.Controls.Add(Me.CmdHapus)
        Me.QPanel1.Controls.Add(Me.CmdUpdate)
        Me.QPanel1.Controls.Add(Me.CmdSimpan)
        Me.QPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.QPanel1.Location = New System.Drawing.Point(0, 278)
        Me.QPanel1.Name = "QPanel1"
        Me.QPanel1.Size = New System.Drawing.Size(808, 52)
        Me.QPanel1.TabIndex = 5
        Me.QPanel1.Text = "QPanel1"
        '
        'Combo_cari
        '
        Me.Combo_cari.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_cari.FormattingEnabled = True
        Me.Combo_cari.ItemHeight = 16
        Me.Combo_cari.Items.AddRange(New Object() {"Nama Siswa", "No Induk", "Asal Sekolah"})
        Me.Combo_cari.Location = New System.Drawing.Point(516, 13)
        Me.Combo_cari.Name = "Combo_cari"
        Me.Combo_cari.Size = New System.Drawing.Size(117, 24)
        Me.Combo_cari.TabIndex = 31
        Me.Combo_cari.Text = "Nama Siswa"
        '
        'CmdTambah
        '
        Me.CmdTambah.Image = Nothing
        Me.CmdTambah.Location = New System.Drawing.Point(28, 14)
        Me.CmdTambah.Name = "CmdTambah"
        Me.CmdTambah.Size = New System.Drawing.Size(75, 23)
        Me.CmdTambah.TabIndex = 52
        Me.CmdTambah.Text = "Tambah"
        '
        'txt_cari
        '
        Me.txt_cari.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cari.Location = New System.Drawing.Point(639, 14)
        Me.txt_cari.Name = "txt_cari"
        Me.txt_cari.Size = New System.Drawing.Size(153, 23)
        Me.txt_cari.TabIndex = 32
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(352, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(158, 17)
        Me.Label17.TabIndex = 49
        Me.Label17.Text = "Cari Siswa Berdasarkan"
        '
        'CmdHapus
        '
        Me.CmdHapus.Enabled = False
        Me.CmdHapus.Image = Nothing
        Me.CmdHapus.Location = New System.Drawing.Point(271, 14)
        Me.CmdHapus.Name = "CmdHapus"
        Me.CmdHapus.Size = New System.Drawing.Size(75, 23)
        Me.CmdHapus.TabIndex = 46
        Me.CmdHapus.Text = "Hapus"
        '
        'CmdUpdate
        '
        Me.CmdUpdate.Enabled = False
        Me.CmdUpdate.Image = Nothing
        Me.CmdUpdate.Location = New System.Drawing.Point(190, 14)
        Me.CmdUpdate.Name = "CmdUpdate"
        Me.CmdUpdate.Size = New System.Drawing.Size(75, 23)
        Me.CmdUpdate.TabIndex = 47
        Me.CmdUpdate.Text = "Update"
        '
        'CmdSimpan
        '
        Me.CmdSimpan.Enabled = False
        Me.CmdSimpan.Image = Nothing
        Me.CmdSimpan.Location = New System.Drawing.Point(109, 14)
        Me.CmdSimpan.Name = "CmdSimpan"
        Me.CmdSimpan.Size = New System.Drawing.Size(75, 23)
        Me.CmdSimpan.TabIndex = 48
        Me.CmdSimpan.Text = "Simpan"
        '
        'tabel_siswa
        '
        Me.tabel_siswa.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabel_siswa.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnKodePendaftaran, Me.ColumnNoInduk, Me.ColumnNamaSiswa, Me.ColumnAlamat, Me.ColumnJenisKelamin, Me.ColumnJurusan, Me.ColumnTanggalLahir, Me.ColumnSekolahAsal})
        Me.tabel_siswa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabel_siswa.FullRowSelect = True
        Me.tabel_siswa.GridLines = True
        Me.tabel_siswa.Location = New System.Drawing.Point(0, 330)
        Me.tabel_siswa.MultiSelect = False
        Me.tabel_siswa.Name = "tabel_siswa"
        Me.tabel_siswa.Size = New System.Drawing.Size(808, 128)
        Me.tabel_siswa.TabIndex = 9
        Me.tabel_siswa.UseCompatibleStateImageBehavior = False
        Me.tabel_siswa.View = System.Windows.Forms.View.Details
        '
        'ColumnKodePendaftaran
        '
        Me.ColumnKodePendaftaran.Text = "Kode Daftar"
        Me.ColumnKodePendaftaran.Width = 116
        '
        'ColumnNoInduk
        '
        Me.ColumnNoInduk.Text = "No Induk"
        Me.ColumnNoInduk.Width = 85
        '
        'ColumnNamaSiswa
        '
        Me.ColumnNamaSiswa.Text = "Nama Siswa"
        Me.ColumnNamaSiswa.Width = 95
        '
        'ColumnAlamat
        '
        Me.ColumnAlamat.Text = "Alamat"
        Me.ColumnAlamat.Width = 99
        '
        'ColumnJenisKelamin
        '
        Me.ColumnJenisKelamin.Text = "Jenis Kelamin"
        Me.ColumnJenisKelamin.Width = 100
        '
        'ColumnJurusan
        '
        Me.ColumnJurusan.Text = "Jurusan"
        Me.ColumnJurusan.Width = 140
        '
        'ColumnTanggalLahir
        '
        Me.ColumnTanggalLahir.Text = "Tanggal Lahir "
        Me.ColumnTanggalLahir.Width = 120
        '
        'ColumnSekolahAsal
        '
        Me.ColumnSekolahAsal.Text = "Asal SMP"
        Me.ColumnSekolahAsal.Width = 130
        '
        'ContextMenuTabel
        '
        Me.ContextMenuTabel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyKeCetakAwalToolStripMenuItem, Me.CopyKeCetakAkhirToolStripMenuItem})
        Me.ContextMenuTabel.Name = "ContextMenuTabel"
        Me.ContextMenuTabel.Size = New System.Drawing.Size(182, 48)
        '
        'CopyKeCetakAwalToolStripMenuItem
        '
        Me.CopyKeCetakAwalToolStripMenuItem.Name = "CopyKeCetakAwalToolStripMenuItem"
        Me.CopyKeCetakAwalToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.CopyKeCetakAwalToolStripMenuItem.Text = "Copy ke Cetak Awal"
        '
        'CopyKeCetakAkhirToolStripMenuItem
        '
        Me.CopyKeCetakAkhirToolStripMenuItem.Name = "CopyKeCetakAkhirToolStripMenuItem"
        Me.CopyKeCetakAkhirToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.CopyKeCetakAkhirToolStripMenuItem.Text = "Copy ke Cetak Akhir"
        '
        'QPanel5
        '
        Me.QPanel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.QPanel5.Controls.Add(Me.tabel_siswa)
        Me.QPanel5.Controls.Add(Me.QPanel1)
        Me.QPanel5.Controls.Add(Me.TabMenu)
        Me.QPanel5.Location = New System.Drawing.Point(56, 1)
        Me.QPanel5.Name = "QPanel5"
        Me.QPanel5.Size = New System.Drawing.Size(810, 460)
        Me.QPanel5.TabIndex = 41
        Me.QPanel5.Text = "QPanel5"
        '
        'CmdKamera
        '
        Me.CmdKamera.Image = Nothing
        Me.CmdKamera.Location = New System.Drawing.Point(420, 196)
        Me.CmdKamera.Name = "CmdKamera"
        Me.CmdKamera.Size = New System.Drawing.Size(73, 23)
        Me.CmdKamera.TabIndex = 41
        Me.CmdKamera.Text = "Ambil Foto"
        '
        'Pendaftaran
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(923, 461)
        Me.Controls.Add(Me.QPanel5)
        Me.DoubleBuffered = True
        Me.Name = "Pendaftaran"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.TabMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabMenu.ResumeLayout(False)
        Me.TabDataSiswa.ResumeLayout(False)
        Me.QPanel2.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel_Input.ResumeLayout(False)
        Me.Panel_Input.PerformLayout()
        CType(Me.BoxFoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Pindahan.ResumeLayout(False)
        Me.Panel_Pindahan.PerformLayout()
        Me.TabNilaiSiswa.ResumeLayout(False)
        Me.TabNilaiSiswa.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.ChartNilaiSeleksi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartNilai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabOrangTua.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabWali.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabSyarat.ResumeLayout(False)
        Me.GroubCetak.ResumeLayout(False)
        Me.QPanel4.ResumeLayout(False)
        Me.QPanel4.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPenerimaan.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.FotoInfoSiswa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.QPanel3.ResumeLayout(False)
        Me.QPanel3.PerformLayout()
        Me.TabPrestasi.ResumeLayout(False)
        Me.TabPrestasi.PerformLayout()
        Me.QPanel6.ResumeLayout(False)
        Me.QPanel1.ResumeLayout(False)
        Me.QPanel1.PerformLayout()
        Me.ContextMenuTabel.ResumeLayout(False)
        Me.QPanel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
