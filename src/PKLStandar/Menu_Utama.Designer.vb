<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Menu_Utama
    Inherits Qios.DevSuite.Components.Ribbon.QRibbonForm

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Menu_Utama))
        Me.QRibbon_Menu = New Qios.DevSuite.Components.Ribbon.QRibbon()
        Me.QRibbonPage_Menu = New Qios.DevSuite.Components.Ribbon.QRibbonPage()
        Me.RibbonBerkas = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.RibbonShapeBerkas = New Qios.DevSuite.Components.QShape()
        Me.CmdSiswa = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.CmdPendaftaran = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.CmdPrestasi = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.CmdKeluar = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.RibbonUser = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.RibbonShapeUser = New Qios.DevSuite.Components.QShape()
        Me.CmdUser = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.CmdLogOut = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.RibbonSeting = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.RibbonShapeSeting = New Qios.DevSuite.Components.QShape()
        Me.CmdSeting = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.CmdTema = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.TemaLunaBlue = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.TemaVistaBlack = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.TemaSilver = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.RibbonPanelOther = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.RibbonShapeOther = New Qios.DevSuite.Components.QShape()
        Me.CmdStatistik = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.CmdDaftarSiswa = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.RibbonPanelInfo = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.ImageUser = New Qios.DevSuite.Components.QCompositeImage()
        Me.QCompositeText1 = New Qios.DevSuite.Components.QCompositeText()
        Me.QRibbonPanel1 = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.RibbonShapeAkses = New Qios.DevSuite.Components.QShape()
        Me.TxtInfoNamaUser = New Qios.DevSuite.Components.QCompositeText()
        Me.TxtHakAksesUser = New Qios.DevSuite.Components.QCompositeText()
        Me.QRibbonPage1 = New Qios.DevSuite.Components.Ribbon.QRibbonPage()
        Me.RibbonBackup = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.CmdBackup = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.CmdWebsite = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.RibbonTentang = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.RibbonShapeTentang = New Qios.DevSuite.Components.QShape()
        Me.CmdAbout = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.CmdHelp = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.RibbonPageLaporan = New Qios.DevSuite.Components.Ribbon.QRibbonPage()
        Me.RibbonPanelLaporan = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.CmdPilihLaporan = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.CmdLaporanSiswa = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.CmdLaporanUser = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.CmdLaporanWali = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.CmdFilter = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.CmdOpsiFilterTgl = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.CmdOpsiFilterJurusan = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.CmdOpsiFilterKelengkapan = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.CmdOptFilterPenerimaan = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.CmdOpsiFilterAkses = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.RibbonPanelFilterSiswaAwal = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.QCompositeText2 = New Qios.DevSuite.Components.QCompositeText()
        Me.CompositeItemTglAwal = New Qios.DevSuite.Components.QCompositeItemControl()
        Me.DateTimeAwalDaftar = New System.Windows.Forms.DateTimePicker()
        Me.RibbonPanelFilterSiswaAkhir = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.QCompositeText3 = New Qios.DevSuite.Components.QCompositeText()
        Me.CompositeItemTglAkhir = New Qios.DevSuite.Components.QCompositeItemControl()
        Me.DateTimeTglAkhir = New System.Windows.Forms.DateTimePicker()
        Me.RibbonPanelJurusan = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.CompositeItemJurusan = New Qios.DevSuite.Components.QCompositeItemControl()
        Me.ComboFilterJurusan = New Qios.DevSuite.Components.QComboBox()
        Me.CmdFilterJurusan = New Qios.DevSuite.Components.QCompositeButton()
        Me.RibbonPanelFilterSyarat = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.CompositeItemSyarat = New Qios.DevSuite.Components.QCompositeItemControl()
        Me.PanelSyarat = New Qios.DevSuite.Components.QPanel()
        Me.CheckBoxBelumLengkap = New System.Windows.Forms.CheckBox()
        Me.CheckBoxLengkap = New System.Windows.Forms.CheckBox()
        Me.RibbonPanelPenerimaan = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.CompositeItemPanelPenerimaan = New Qios.DevSuite.Components.QCompositeItemControl()
        Me.PanelPenerimaan = New Qios.DevSuite.Components.QPanel()
        Me.CheckBoxBelumDiTerima = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDiterima = New System.Windows.Forms.CheckBox()
        Me.RibbonPanelFilterUser = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.QCompositeItemControl1 = New Qios.DevSuite.Components.QCompositeItemControl()
        Me.QPanel1 = New Qios.DevSuite.Components.QPanel()
        Me.CheckUserOnly = New System.Windows.Forms.CheckBox()
        Me.CheckAdministrator = New System.Windows.Forms.CheckBox()
        Me.PanelLogin = New Qios.DevSuite.Components.QPanel()
        Me.CmdCancel = New Qios.DevSuite.Components.QButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CmdLogin = New Qios.DevSuite.Components.QButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPasswordUser = New Qios.DevSuite.Components.QInputBox()
        Me.txtNamaUser = New Qios.DevSuite.Components.QInputBox()
        Me.MainSchemeManager = New Qios.DevSuite.Components.QGlobalColorSchemeManager(Me.components)
        Me.PanelKoneksi = New Qios.DevSuite.Components.QPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtNamaDatabase = New Qios.DevSuite.Components.QInputBox()
        Me.txtPasswordDatabase = New Qios.DevSuite.Components.QInputBox()
        Me.CmdSambung = New Qios.DevSuite.Components.QButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtUserDatabase = New Qios.DevSuite.Components.QInputBox()
        Me.txtServerIp = New Qios.DevSuite.Components.QInputBox()
        Me.PanelBackground = New Qios.DevSuite.Components.QPanel()
        Me.CaptionUtama = New Qios.DevSuite.Components.Ribbon.QRibbonCaption()
        Me.ApplicationButtonUtama = New Qios.DevSuite.Components.Ribbon.QRibbonApplicationButton()
        Me.LaunchBarUtama = New Qios.DevSuite.Components.Ribbon.QRibbonLaunchBar()
        Me.LaunchUpdate = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.LaunchBantuan = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        CType(Me.QRibbon_Menu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QRibbon_Menu.SuspendLayout()
        CType(Me.QRibbonPage_Menu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QRibbonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonPageLaporan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonPageLaporan.SuspendLayout()
        Me.PanelSyarat.SuspendLayout()
        Me.PanelPenerimaan.SuspendLayout()
        Me.QPanel1.SuspendLayout()
        Me.PanelLogin.SuspendLayout()
        Me.PanelKoneksi.SuspendLayout()
        Me.PanelBackground.SuspendLayout()
        CType(Me.CaptionUtama, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'QRibbon_Menu
        '
        Me.QRibbon_Menu.ActiveTabPage = Me.QRibbonPage_Menu
        Me.QRibbon_Menu.Controls.Add(Me.QRibbonPage_Menu)
        Me.QRibbon_Menu.Controls.Add(Me.QRibbonPage1)
        Me.QRibbon_Menu.Controls.Add(Me.RibbonPageLaporan)
        Me.QRibbon_Menu.Cursor = System.Windows.Forms.Cursors.Default
        Me.QRibbon_Menu.Dock = System.Windows.Forms.DockStyle.Top
        Me.QRibbon_Menu.Enabled = False
        Me.QRibbon_Menu.Location = New System.Drawing.Point(0, 28)
        Me.QRibbon_Menu.Name = "QRibbon_Menu"
        Me.QRibbon_Menu.PersistGuid = New System.Guid("2111cdd7-0adb-43ce-94a8-a477e108bffc")
        Me.QRibbon_Menu.Size = New System.Drawing.Size(928, 125)
        Me.QRibbon_Menu.TabIndex = 0
        Me.QRibbon_Menu.Text = "Menu Pendaftaran"
        '
        'QRibbonPage_Menu
        '
        Me.QRibbonPage_Menu.ButtonOrder = 0
        Me.QRibbonPage_Menu.Items.Add(Me.RibbonBerkas)
        Me.QRibbonPage_Menu.Items.Add(Me.RibbonUser)
        Me.QRibbonPage_Menu.Items.Add(Me.RibbonSeting)
        Me.QRibbonPage_Menu.Items.Add(Me.RibbonPanelOther)
        Me.QRibbonPage_Menu.Items.Add(Me.RibbonPanelInfo)
        Me.QRibbonPage_Menu.Items.Add(Me.QCompositeText1)
        Me.QRibbonPage_Menu.Items.Add(Me.QRibbonPanel1)
        Me.QRibbonPage_Menu.Location = New System.Drawing.Point(2, 31)
        Me.QRibbonPage_Menu.Name = "QRibbonPage_Menu"
        Me.QRibbonPage_Menu.PersistGuid = New System.Guid("df427d3a-c1ee-4456-b1bc-d98f0e2e48ea")
        Me.QRibbonPage_Menu.Size = New System.Drawing.Size(922, 90)
        Me.QRibbonPage_Menu.Text = "Menu Utama"
        '
        'RibbonBerkas
        '
        Me.RibbonBerkas.Configuration.Appearance.Shape = Me.RibbonShapeBerkas
        Me.RibbonBerkas.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Vertical
        Me.RibbonBerkas.Configuration.MinimumSize = New System.Drawing.Size(120, 0)
        Me.RibbonBerkas.Items.Add(Me.CmdSiswa)
        Me.RibbonBerkas.Items.Add(Me.CmdKeluar)
        Me.RibbonBerkas.Title = "Berkas"
        '
        'RibbonShapeBerkas
        '
        Me.RibbonShapeBerkas.BaseShapeType = Qios.DevSuite.Components.QBaseShapeType.CornerTabClipBR
        Me.RibbonShapeBerkas.ContentBounds = New System.Drawing.Rectangle(0, 0, 100, 49)
        Me.RibbonShapeBerkas.Items.Add(New Qios.DevSuite.Components.QShapeItem(4.0!, 50.0!, 2.0!, 50.0!, 0.0!, 48.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeBerkas.Items.Add(New Qios.DevSuite.Components.QShapeItem(0.0!, 46.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeBerkas.Items.Add(New Qios.DevSuite.Components.QShapeItem(0.0!, 4.0!, 0.0!, 2.0!, 2.0!, 0.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeBerkas.Items.Add(New Qios.DevSuite.Components.QShapeItem(4.0!, 0.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeBerkas.Items.Add(New Qios.DevSuite.Components.QShapeItem(100.0!, 0.0!, 83.0!, 12.0!, 82.0!, 35.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, True))
        Me.RibbonShapeBerkas.Items.Add(New Qios.DevSuite.Components.QShapeItem(100.0!, 50.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, True))
        '
        'CmdSiswa
        '
        Me.CmdSiswa.ChildItems.Add(Me.CmdPendaftaran)
        Me.CmdSiswa.ChildItems.Add(Me.CmdPrestasi)
        Me.CmdSiswa.Configuration.Margin = New Qios.DevSuite.Components.QMargin(2, 10, 0, 0)
        Me.CmdSiswa.Title = "Pendaftaran"
        '
        'CmdPendaftaran
        '
        Me.CmdPendaftaran.Title = "Data Pendaftaran"
        '
        'CmdPrestasi
        '
        Me.CmdPrestasi.Title = "Data Prestasi"
        '
        'CmdKeluar
        '
        Me.CmdKeluar.Configuration.Appearance.Shape = New Qios.DevSuite.Components.QShape(Qios.DevSuite.Components.QBaseShapeType.None)
        Me.CmdKeluar.Configuration.Margin = New Qios.DevSuite.Components.QMargin(2, 0, 0, 0)
        Me.CmdKeluar.Title = "Exit"
        '
        'RibbonUser
        '
        Me.RibbonUser.Configuration.Appearance.Shape = Me.RibbonShapeUser
        Me.RibbonUser.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Vertical
        Me.RibbonUser.Configuration.Margin = New Qios.DevSuite.Components.QMargin(-12, 1, 1, 1)
        Me.RibbonUser.Configuration.MinimumSize = New System.Drawing.Size(120, 0)
        Me.RibbonUser.Items.Add(Me.CmdUser)
        Me.RibbonUser.Items.Add(Me.CmdLogOut)
        Me.RibbonUser.Title = "User"
        '
        'RibbonShapeUser
        '
        Me.RibbonShapeUser.BaseShapeType = Qios.DevSuite.Components.QBaseShapeType.CornerTabClipBR
        Me.RibbonShapeUser.ContentBounds = New System.Drawing.Rectangle(0, 0, 100, 49)
        Me.RibbonShapeUser.Items.Add(New Qios.DevSuite.Components.QShapeItem(17.0!, 50.0!, -8.0!, 36.0!, -2.0!, 9.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeUser.Items.Add(New Qios.DevSuite.Components.QShapeItem(17.0!, 0.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeUser.Items.Add(New Qios.DevSuite.Components.QShapeItem(96.0!, 0.0!, 98.0!, 0.0!, 100.0!, 2.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, True))
        Me.RibbonShapeUser.Items.Add(New Qios.DevSuite.Components.QShapeItem(100.0!, 4.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, True))
        Me.RibbonShapeUser.Items.Add(New Qios.DevSuite.Components.QShapeItem(100.0!, 46.0!, 100.0!, 48.0!, 98.0!, 50.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, True))
        Me.RibbonShapeUser.Items.Add(New Qios.DevSuite.Components.QShapeItem(96.0!, 50.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, True))
        '
        'CmdUser
        '
        Me.CmdUser.Configuration.Margin = New Qios.DevSuite.Components.QMargin(20, 10, 0, 0)
        Me.CmdUser.Title = "Manage User"
        '
        'CmdLogOut
        '
        Me.CmdLogOut.Configuration.Margin = New Qios.DevSuite.Components.QMargin(20, 0, 0, 0)
        Me.CmdLogOut.Title = "Log'Out"
        '
        'RibbonSeting
        '
        Me.RibbonSeting.Configuration.Appearance.Shape = Me.RibbonShapeSeting
        Me.RibbonSeting.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Vertical
        Me.RibbonSeting.Configuration.MinimumSize = New System.Drawing.Size(120, 0)
        Me.RibbonSeting.Items.Add(Me.CmdSeting)
        Me.RibbonSeting.Items.Add(Me.CmdTema)
        Me.RibbonSeting.Title = "Seting"
        '
        'RibbonShapeSeting
        '
        Me.RibbonShapeSeting.BaseShapeType = Qios.DevSuite.Components.QBaseShapeType.CornerTabClipBR
        Me.RibbonShapeSeting.ContentBounds = New System.Drawing.Rectangle(0, 0, 93, 50)
        Me.RibbonShapeSeting.Items.Add(New Qios.DevSuite.Components.QShapeItem(4.0!, 50.0!, 2.0!, 50.0!, 0.0!, 48.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeSeting.Items.Add(New Qios.DevSuite.Components.QShapeItem(0.0!, 46.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeSeting.Items.Add(New Qios.DevSuite.Components.QShapeItem(0.0!, 4.0!, 0.0!, 2.0!, 2.0!, 0.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeSeting.Items.Add(New Qios.DevSuite.Components.QShapeItem(4.0!, 0.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeSeting.Items.Add(New Qios.DevSuite.Components.QShapeItem(82.0!, 0.0!, 103.0!, 8.0!, 106.0!, 41.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, True))
        Me.RibbonShapeSeting.Items.Add(New Qios.DevSuite.Components.QShapeItem(83.0!, 50.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, True))
        '
        'CmdSeting
        '
        Me.CmdSeting.Configuration.Margin = New Qios.DevSuite.Components.QMargin(10, 10, 0, 0)
        Me.CmdSeting.Title = "Pengaturan"
        '
        'CmdTema
        '
        Me.CmdTema.ChildItems.Add(Me.TemaLunaBlue)
        Me.CmdTema.ChildItems.Add(Me.TemaVistaBlack)
        Me.CmdTema.ChildItems.Add(Me.TemaSilver)
        Me.CmdTema.Configuration.Margin = New Qios.DevSuite.Components.QMargin(10, 0, 0, 0)
        Me.CmdTema.Title = "Pilih Tema"
        '
        'TemaLunaBlue
        '
        Me.TemaLunaBlue.Title = "Luna Biru"
        '
        'TemaVistaBlack
        '
        Me.TemaVistaBlack.Title = "Vista Hitam"
        '
        'TemaSilver
        '
        Me.TemaSilver.Title = "Silver Putih"
        '
        'RibbonPanelOther
        '
        Me.RibbonPanelOther.Configuration.Appearance.Shape = Me.RibbonShapeOther
        Me.RibbonPanelOther.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Vertical
        Me.RibbonPanelOther.Configuration.Margin = New Qios.DevSuite.Components.QMargin(-12, 1, 1, 1)
        Me.RibbonPanelOther.Configuration.MinimumSize = New System.Drawing.Size(120, 0)
        Me.RibbonPanelOther.Items.Add(Me.CmdStatistik)
        Me.RibbonPanelOther.Items.Add(Me.CmdDaftarSiswa)
        Me.RibbonPanelOther.Title = "Other"
        '
        'RibbonShapeOther
        '
        Me.RibbonShapeOther.BaseShapeType = Qios.DevSuite.Components.QBaseShapeType.CornerTabClipBR
        Me.RibbonShapeOther.ContentBounds = New System.Drawing.Rectangle(0, 0, 93, 50)
        Me.RibbonShapeOther.Items.Add(New Qios.DevSuite.Components.QShapeItem(0.0!, 50.0!, 16.0!, 36.0!, 17.0!, 14.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeOther.Items.Add(New Qios.DevSuite.Components.QShapeItem(0.0!, 0.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeOther.Items.Add(New Qios.DevSuite.Components.QShapeItem(82.0!, 0.0!, 103.0!, 8.0!, 106.0!, 41.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, True))
        Me.RibbonShapeOther.Items.Add(New Qios.DevSuite.Components.QShapeItem(83.0!, 50.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, True))
        '
        'CmdStatistik
        '
        Me.CmdStatistik.Configuration.Margin = New Qios.DevSuite.Components.QMargin(15, 10, 0, 0)
        Me.CmdStatistik.Title = "Monitoring"
        '
        'CmdDaftarSiswa
        '
        Me.CmdDaftarSiswa.Configuration.Margin = New Qios.DevSuite.Components.QMargin(15, 0, 0, 0)
        Me.CmdDaftarSiswa.Title = "Calon Siswa"
        '
        'RibbonPanelInfo
        '
        Me.RibbonPanelInfo.Configuration.Appearance.Shape = Me.RibbonShapeOther
        Me.RibbonPanelInfo.Configuration.Margin = New Qios.DevSuite.Components.QMargin(-12, 1, 1, 1)
        Me.RibbonPanelInfo.Configuration.MinimumSize = New System.Drawing.Size(120, 0)
        Me.RibbonPanelInfo.Items.Add(Me.ImageUser)
        Me.RibbonPanelInfo.Title = "Foto"
        '
        'ImageUser
        '
        Me.ImageUser.Configuration.AlignmentHorizontal = Qios.DevSuite.Components.QPartAlignment.Center
        Me.ImageUser.Configuration.Margin = New Qios.DevSuite.Components.QMargin(10, 5, 0, 0)
        Me.ImageUser.Configuration.MaximumSize = New System.Drawing.Size(70, 60)
        Me.ImageUser.Configuration.MinimumSize = New System.Drawing.Size(70, 60)
        '
        'QRibbonPanel1
        '
        Me.QRibbonPanel1.Configuration.Appearance.Shape = Me.RibbonShapeAkses
        Me.QRibbonPanel1.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Vertical
        Me.QRibbonPanel1.Configuration.Margin = New Qios.DevSuite.Components.QMargin(-12, 1, 1, 1)
        Me.QRibbonPanel1.Configuration.MinimumSize = New System.Drawing.Size(140, 0)
        Me.QRibbonPanel1.Items.Add(Me.TxtInfoNamaUser)
        Me.QRibbonPanel1.Items.Add(Me.TxtHakAksesUser)
        Me.QRibbonPanel1.Title = "Hak Akses"
        '
        'RibbonShapeAkses
        '
        Me.RibbonShapeAkses.BaseShapeType = Qios.DevSuite.Components.QBaseShapeType.CornerTabClipBR
        Me.RibbonShapeAkses.Items.Add(New Qios.DevSuite.Components.QShapeItem(0.0!, 50.0!, 19.0!, 36.0!, 15.0!, 12.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeAkses.Items.Add(New Qios.DevSuite.Components.QShapeItem(0.0!, 0.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeAkses.Items.Add(New Qios.DevSuite.Components.QShapeItem(39.0!, 0.0!, 86.0!, 0.0!, 70.0!, 38.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, True))
        Me.RibbonShapeAkses.Items.Add(New Qios.DevSuite.Components.QShapeItem(100.0!, 50.0!, 90.0!, 50.0!, 2.0!, 50.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, True))
        '
        'TxtInfoNamaUser
        '
        Me.TxtInfoNamaUser.Configuration.Margin = New Qios.DevSuite.Components.QMargin(20, 12, 0, 0)
        Me.TxtInfoNamaUser.Title = "Nama User"
        '
        'TxtHakAksesUser
        '
        Me.TxtHakAksesUser.Configuration.Margin = New Qios.DevSuite.Components.QMargin(20, 5, 0, 0)
        Me.TxtHakAksesUser.Title = "Hak Akses"
        '
        'QRibbonPage1
        '
        Me.QRibbonPage1.ButtonOrder = 2
        Me.QRibbonPage1.Items.Add(Me.RibbonBackup)
        Me.QRibbonPage1.Items.Add(Me.RibbonTentang)
        Me.QRibbonPage1.Location = New System.Drawing.Point(2, 31)
        Me.QRibbonPage1.Name = "QRibbonPage1"
        Me.QRibbonPage1.PersistGuid = New System.Guid("4d8b697e-af31-4e08-a920-7069e50d0d27")
        Me.QRibbonPage1.Size = New System.Drawing.Size(922, 90)
        Me.QRibbonPage1.Text = "Bantuan"
        '
        'RibbonBackup
        '
        Me.RibbonBackup.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Vertical
        Me.RibbonBackup.Configuration.MinimumSize = New System.Drawing.Size(120, 0)
        Me.RibbonBackup.Items.Add(Me.CmdBackup)
        Me.RibbonBackup.Items.Add(Me.CmdWebsite)
        Me.RibbonBackup.Title = "Backup"
        '
        'CmdBackup
        '
        Me.CmdBackup.Configuration.Margin = New Qios.DevSuite.Components.QMargin(2, 10, 0, 0)
        Me.CmdBackup.Title = "Backup / Restore"
        '
        'CmdWebsite
        '
        Me.CmdWebsite.Configuration.Margin = New Qios.DevSuite.Components.QMargin(2, 0, 0, 0)
        Me.CmdWebsite.Title = "Kunjungi Website"
        '
        'RibbonTentang
        '
        Me.RibbonTentang.Configuration.Appearance.Shape = Me.RibbonShapeTentang
        Me.RibbonTentang.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Vertical
        Me.RibbonTentang.Configuration.MinimumSize = New System.Drawing.Size(140, 0)
        Me.RibbonTentang.Items.Add(Me.CmdAbout)
        Me.RibbonTentang.Items.Add(Me.CmdHelp)
        Me.RibbonTentang.Title = "Tentang"
        '
        'RibbonShapeTentang
        '
        Me.RibbonShapeTentang.BaseShapeType = Qios.DevSuite.Components.QBaseShapeType.CornerTabClipBR
        Me.RibbonShapeTentang.ContentBounds = New System.Drawing.Rectangle(2, 0, 84, 50)
        Me.RibbonShapeTentang.Items.Add(New Qios.DevSuite.Components.QShapeItem(4.0!, 50.0!, 2.0!, 50.0!, 0.0!, 48.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeTentang.Items.Add(New Qios.DevSuite.Components.QShapeItem(0.0!, 46.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeTentang.Items.Add(New Qios.DevSuite.Components.QShapeItem(0.0!, 4.0!, 0.0!, 2.0!, 2.0!, 0.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeTentang.Items.Add(New Qios.DevSuite.Components.QShapeItem(4.0!, 0.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, True))
        Me.RibbonShapeTentang.Items.Add(New Qios.DevSuite.Components.QShapeItem(28.0!, 0.0!, 80.0!, 0.0!, 57.0!, 33.0!, System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, True))
        Me.RibbonShapeTentang.Items.Add(New Qios.DevSuite.Components.QShapeItem(100.0!, 50.0!, System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, True))
        '
        'CmdAbout
        '
        Me.CmdAbout.Configuration.Margin = New Qios.DevSuite.Components.QMargin(2, 10, 0, 0)
        Me.CmdAbout.Title = "About"
        '
        'CmdHelp
        '
        Me.CmdHelp.Configuration.Margin = New Qios.DevSuite.Components.QMargin(2, 0, 0, 0)
        Me.CmdHelp.Title = "File Bantuan"
        '
        'RibbonPageLaporan
        '
        Me.RibbonPageLaporan.ButtonOrder = 1
        Me.RibbonPageLaporan.Items.Add(Me.RibbonPanelLaporan)
        Me.RibbonPageLaporan.Items.Add(Me.RibbonPanelFilterSiswaAwal)
        Me.RibbonPageLaporan.Items.Add(Me.RibbonPanelFilterSiswaAkhir)
        Me.RibbonPageLaporan.Items.Add(Me.RibbonPanelJurusan)
        Me.RibbonPageLaporan.Items.Add(Me.RibbonPanelFilterSyarat)
        Me.RibbonPageLaporan.Items.Add(Me.RibbonPanelPenerimaan)
        Me.RibbonPageLaporan.Items.Add(Me.RibbonPanelFilterUser)
        Me.RibbonPageLaporan.Location = New System.Drawing.Point(2, 31)
        Me.RibbonPageLaporan.Name = "RibbonPageLaporan"
        Me.RibbonPageLaporan.PersistGuid = New System.Guid("a191a45a-65d7-437d-be69-f182ce673b8a")
        Me.RibbonPageLaporan.Size = New System.Drawing.Size(922, 90)
        Me.RibbonPageLaporan.Text = "Laporan"
        '
        'RibbonPanelLaporan
        '
        Me.RibbonPanelLaporan.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Vertical
        Me.RibbonPanelLaporan.Configuration.ItemAreaConfiguration.MinimumSize = New System.Drawing.Size(120, 0)
        Me.RibbonPanelLaporan.Items.Add(Me.CmdPilihLaporan)
        Me.RibbonPanelLaporan.Items.Add(Me.CmdFilter)
        Me.RibbonPanelLaporan.Title = "Laporan"
        '
        'CmdPilihLaporan
        '
        Me.CmdPilihLaporan.ChildItems.Add(Me.CmdLaporanSiswa)
        Me.CmdPilihLaporan.ChildItems.Add(Me.CmdLaporanUser)
        Me.CmdPilihLaporan.ChildItems.Add(Me.CmdLaporanWali)
        Me.CmdPilihLaporan.Configuration.Margin = New Qios.DevSuite.Components.QMargin(0, 5, 0, 0)
        Me.CmdPilihLaporan.Title = "Pilih Laporan"
        '
        'CmdLaporanSiswa
        '
        Me.CmdLaporanSiswa.Title = "Laporan Siswa"
        '
        'CmdLaporanUser
        '
        Me.CmdLaporanUser.Title = "Laporan User"
        '
        'CmdLaporanWali
        '
        Me.CmdLaporanWali.Title = "Laporan Wali"
        '
        'CmdFilter
        '
        Me.CmdFilter.ChildItems.Add(Me.CmdOpsiFilterTgl)
        Me.CmdFilter.ChildItems.Add(Me.CmdOpsiFilterJurusan)
        Me.CmdFilter.ChildItems.Add(Me.CmdOpsiFilterKelengkapan)
        Me.CmdFilter.ChildItems.Add(Me.CmdOptFilterPenerimaan)
        Me.CmdFilter.ChildItems.Add(Me.CmdOpsiFilterAkses)
        Me.CmdFilter.Enabled = False
        Me.CmdFilter.Title = "Filter Laporan"
        '
        'CmdOpsiFilterTgl
        '
        Me.CmdOpsiFilterTgl.Title = "Filter TGL Daftar"
        '
        'CmdOpsiFilterJurusan
        '
        Me.CmdOpsiFilterJurusan.Title = "Filter Jurusan"
        '
        'CmdOpsiFilterKelengkapan
        '
        Me.CmdOpsiFilterKelengkapan.Title = "Filter Kelengkapan"
        '
        'CmdOptFilterPenerimaan
        '
        Me.CmdOptFilterPenerimaan.Title = "Filter Penerimaan"
        '
        'CmdOpsiFilterAkses
        '
        Me.CmdOpsiFilterAkses.Title = "Filter Hak Akses"
        '
        'RibbonPanelFilterSiswaAwal
        '
        Me.RibbonPanelFilterSiswaAwal.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Vertical
        Me.RibbonPanelFilterSiswaAwal.Items.Add(Me.QCompositeText2)
        Me.RibbonPanelFilterSiswaAwal.Items.Add(Me.CompositeItemTglAwal)
        Me.RibbonPanelFilterSiswaAwal.Title = "Tanggal Awal"
        '
        'QCompositeText2
        '
        Me.QCompositeText2.Configuration.Margin = New Qios.DevSuite.Components.QMargin(0, 5, 0, 0)
        Me.QCompositeText2.Title = "Pilih Tgl Awal :"
        '
        'CompositeItemTglAwal
        '
        Me.CompositeItemTglAwal.Configuration.Margin = New Qios.DevSuite.Components.QMargin(1, 5, 1, 1)
        Me.CompositeItemTglAwal.Control = Me.DateTimeAwalDaftar
        Me.CompositeItemTglAwal.ControlSize = New System.Drawing.Size(120, 23)
        '
        'DateTimeAwalDaftar
        '
        Me.DateTimeAwalDaftar.CustomFormat = "dd/MM/yyyy"
        Me.DateTimeAwalDaftar.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeAwalDaftar.Location = New System.Drawing.Point(128, 33)
        Me.DateTimeAwalDaftar.Name = "DateTimeAwalDaftar"
        Me.DateTimeAwalDaftar.Size = New System.Drawing.Size(120, 23)
        Me.DateTimeAwalDaftar.TabIndex = 3
        '
        'RibbonPanelFilterSiswaAkhir
        '
        Me.RibbonPanelFilterSiswaAkhir.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Vertical
        Me.RibbonPanelFilterSiswaAkhir.Items.Add(Me.QCompositeText3)
        Me.RibbonPanelFilterSiswaAkhir.Items.Add(Me.CompositeItemTglAkhir)
        Me.RibbonPanelFilterSiswaAkhir.Title = "Tanggal Akhir"
        '
        'QCompositeText3
        '
        Me.QCompositeText3.Configuration.Margin = New Qios.DevSuite.Components.QMargin(0, 5, 0, 0)
        Me.QCompositeText3.Title = "Pilih Tgl Akhir :"
        '
        'CompositeItemTglAkhir
        '
        Me.CompositeItemTglAkhir.Configuration.Margin = New Qios.DevSuite.Components.QMargin(1, 5, 1, 1)
        Me.CompositeItemTglAkhir.Control = Me.DateTimeTglAkhir
        Me.CompositeItemTglAkhir.ControlSize = New System.Drawing.Size(120, 23)
        '
        'DateTimeTglAkhir
        '
        Me.DateTimeTglAkhir.CustomFormat = "dd/MM/yyyy"
        Me.DateTimeTglAkhir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeTglAkhir.Location = New System.Drawing.Point(256, 33)
        Me.DateTimeTglAkhir.Name = "DateTimeTglAkhir"
        Me.DateTimeTglAkhir.Size = New System.Drawing.Size(120, 23)
        Me.DateTimeTglAkhir.TabIndex = 3
        '
        'RibbonPanelJurusan
        '
        Me.RibbonPanelJurusan.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Vertical
        Me.RibbonPanelJurusan.Configuration.ItemAreaConfiguration.MinimumSize = New System.Drawing.Size(120, 0)
        Me.RibbonPanelJurusan.Items.Add(Me.CompositeItemJurusan)
        Me.RibbonPanelJurusan.Items.Add(Me.CmdFilterJurusan)
        Me.RibbonPanelJurusan.Title = "Filter Jurusan"
        '
        'CompositeItemJurusan
        '
        Me.CompositeItemJurusan.Configuration.Margin = New Qios.DevSuite.Components.QMargin(2, 5, 1, 2)
        Me.CompositeItemJurusan.Control = Me.ComboFilterJurusan
        Me.CompositeItemJurusan.ControlSize = New System.Drawing.Size(120, 21)
        '
        'ComboFilterJurusan
        '
        Me.ComboFilterJurusan.Location = New System.Drawing.Point(385, 10)
        Me.ComboFilterJurusan.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.ComboFilterJurusan.Name = "ComboFilterJurusan"
        Me.ComboFilterJurusan.Size = New System.Drawing.Size(120, 21)
        Me.ComboFilterJurusan.TabIndex = 3
        '
        'CmdFilterJurusan
        '
        Me.CmdFilterJurusan.Configuration.MinimumSize = New System.Drawing.Size(120, 20)
        Me.CmdFilterJurusan.Title = "Filter Jurusan"
        '
        'RibbonPanelFilterSyarat
        '
        Me.RibbonPanelFilterSyarat.Items.Add(Me.CompositeItemSyarat)
        Me.RibbonPanelFilterSyarat.Title = "Filter Kelengkapan"
        '
        'CompositeItemSyarat
        '
        Me.CompositeItemSyarat.Control = Me.PanelSyarat
        Me.CompositeItemSyarat.ControlSize = New System.Drawing.Size(122, 60)
        '
        'PanelSyarat
        '
        Me.PanelSyarat.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Solid
        Me.PanelSyarat.Appearance.ShowBorders = False
        Me.PanelSyarat.Controls.Add(Me.CheckBoxBelumLengkap)
        Me.PanelSyarat.Controls.Add(Me.CheckBoxLengkap)
        Me.PanelSyarat.Location = New System.Drawing.Point(514, 6)
        Me.PanelSyarat.Name = "PanelSyarat"
        Me.PanelSyarat.Size = New System.Drawing.Size(122, 60)
        Me.PanelSyarat.TabIndex = 3
        Me.PanelSyarat.Text = "QPanel1"
        '
        'CheckBoxBelumLengkap
        '
        Me.CheckBoxBelumLengkap.AutoSize = True
        Me.CheckBoxBelumLengkap.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxBelumLengkap.Location = New System.Drawing.Point(7, 34)
        Me.CheckBoxBelumLengkap.Name = "CheckBoxBelumLengkap"
        Me.CheckBoxBelumLengkap.Size = New System.Drawing.Size(108, 19)
        Me.CheckBoxBelumLengkap.TabIndex = 1
        Me.CheckBoxBelumLengkap.Text = "Belum Lengkap"
        Me.CheckBoxBelumLengkap.UseVisualStyleBackColor = False
        '
        'CheckBoxLengkap
        '
        Me.CheckBoxLengkap.AutoSize = True
        Me.CheckBoxLengkap.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxLengkap.Location = New System.Drawing.Point(7, 9)
        Me.CheckBoxLengkap.Name = "CheckBoxLengkap"
        Me.CheckBoxLengkap.Size = New System.Drawing.Size(103, 19)
        Me.CheckBoxLengkap.TabIndex = 0
        Me.CheckBoxLengkap.Text = "Telah Lengkap"
        Me.CheckBoxLengkap.UseVisualStyleBackColor = False
        '
        'RibbonPanelPenerimaan
        '
        Me.RibbonPanelPenerimaan.Items.Add(Me.CompositeItemPanelPenerimaan)
        Me.RibbonPanelPenerimaan.Title = "Penerimaan"
        '
        'CompositeItemPanelPenerimaan
        '
        Me.CompositeItemPanelPenerimaan.Control = Me.PanelPenerimaan
        Me.CompositeItemPanelPenerimaan.ControlSize = New System.Drawing.Size(122, 60)
        '
        'PanelPenerimaan
        '
        Me.PanelPenerimaan.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Solid
        Me.PanelPenerimaan.Appearance.ShowBorders = False
        Me.PanelPenerimaan.Controls.Add(Me.CheckBoxBelumDiTerima)
        Me.PanelPenerimaan.Controls.Add(Me.CheckBoxDiterima)
        Me.PanelPenerimaan.Location = New System.Drawing.Point(644, 6)
        Me.PanelPenerimaan.Name = "PanelPenerimaan"
        Me.PanelPenerimaan.Size = New System.Drawing.Size(122, 60)
        Me.PanelPenerimaan.TabIndex = 3
        Me.PanelPenerimaan.Text = "QPanel1"
        '
        'CheckBoxBelumDiTerima
        '
        Me.CheckBoxBelumDiTerima.AutoSize = True
        Me.CheckBoxBelumDiTerima.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxBelumDiTerima.Location = New System.Drawing.Point(6, 34)
        Me.CheckBoxBelumDiTerima.Name = "CheckBoxBelumDiTerima"
        Me.CheckBoxBelumDiTerima.Size = New System.Drawing.Size(108, 19)
        Me.CheckBoxBelumDiTerima.TabIndex = 3
        Me.CheckBoxBelumDiTerima.Text = "Belum Diterima"
        Me.CheckBoxBelumDiTerima.UseVisualStyleBackColor = False
        '
        'CheckBoxDiterima
        '
        Me.CheckBoxDiterima.AutoSize = True
        Me.CheckBoxDiterima.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDiterima.Location = New System.Drawing.Point(6, 9)
        Me.CheckBoxDiterima.Name = "CheckBoxDiterima"
        Me.CheckBoxDiterima.Size = New System.Drawing.Size(103, 19)
        Me.CheckBoxDiterima.TabIndex = 2
        Me.CheckBoxDiterima.Text = "Telah Diterima"
        Me.CheckBoxDiterima.UseVisualStyleBackColor = False
        '
        'RibbonPanelFilterUser
        '
        Me.RibbonPanelFilterUser.Items.Add(Me.QCompositeItemControl1)
        Me.RibbonPanelFilterUser.Title = "Filter Hak Akses"
        '
        'QCompositeItemControl1
        '
        Me.QCompositeItemControl1.Control = Me.QPanel1
        Me.QCompositeItemControl1.ControlSize = New System.Drawing.Size(125, 60)
        '
        'QPanel1
        '
        Me.QPanel1.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Solid
        Me.QPanel1.Appearance.ShowBorders = False
        Me.QPanel1.Controls.Add(Me.CheckUserOnly)
        Me.QPanel1.Controls.Add(Me.CheckAdministrator)
        Me.QPanel1.Location = New System.Drawing.Point(774, 6)
        Me.QPanel1.Name = "QPanel1"
        Me.QPanel1.Size = New System.Drawing.Size(125, 60)
        Me.QPanel1.TabIndex = 3
        Me.QPanel1.Text = "QPanel1"
        '
        'CheckUserOnly
        '
        Me.CheckUserOnly.AutoSize = True
        Me.CheckUserOnly.BackColor = System.Drawing.Color.Transparent
        Me.CheckUserOnly.Location = New System.Drawing.Point(3, 31)
        Me.CheckUserOnly.Name = "CheckUserOnly"
        Me.CheckUserOnly.Size = New System.Drawing.Size(77, 19)
        Me.CheckUserOnly.TabIndex = 1
        Me.CheckUserOnly.Text = "User Only"
        Me.CheckUserOnly.UseVisualStyleBackColor = False
        '
        'CheckAdministrator
        '
        Me.CheckAdministrator.AutoSize = True
        Me.CheckAdministrator.BackColor = System.Drawing.Color.Transparent
        Me.CheckAdministrator.Location = New System.Drawing.Point(3, 5)
        Me.CheckAdministrator.Name = "CheckAdministrator"
        Me.CheckAdministrator.Size = New System.Drawing.Size(99, 19)
        Me.CheckAdministrator.TabIndex = 0
        Me.CheckAdministrator.Text = "Administrator"
        Me.CheckAdministrator.UseVisualStyleBackColor = False
        '
        'PanelLogin
        '
        Me.PanelLogin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelLogin.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Solid
        Me.PanelLogin.Appearance.ShowBorders = False
        Me.PanelLogin.Controls.Add(Me.CmdCancel)
        Me.PanelLogin.Controls.Add(Me.Label2)
        Me.PanelLogin.Controls.Add(Me.CmdLogin)
        Me.PanelLogin.Controls.Add(Me.Label4)
        Me.PanelLogin.Controls.Add(Me.Label1)
        Me.PanelLogin.Controls.Add(Me.txtPasswordUser)
        Me.PanelLogin.Controls.Add(Me.txtNamaUser)
        Me.PanelLogin.Location = New System.Drawing.Point(303, 76)
        Me.PanelLogin.Name = "PanelLogin"
        Me.PanelLogin.Size = New System.Drawing.Size(320, 130)
        Me.PanelLogin.TabIndex = 1
        Me.PanelLogin.Text = "QPanel1"
        '
        'CmdCancel
        '
        Me.CmdCancel.Image = Nothing
        Me.CmdCancel.Location = New System.Drawing.Point(138, 96)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(71, 23)
        Me.CmdCancel.TabIndex = 32
        Me.CmdCancel.Text = "Cancel"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(67, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(185, 21)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Masukan Identitas Anda !"
        '
        'CmdLogin
        '
        Me.CmdLogin.Image = Nothing
        Me.CmdLogin.Location = New System.Drawing.Point(226, 96)
        Me.CmdLogin.Name = "CmdLogin"
        Me.CmdLogin.Size = New System.Drawing.Size(71, 23)
        Me.CmdLogin.TabIndex = 30
        Me.CmdLogin.Text = "Masuk"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(21, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 19)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Password "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(21, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 19)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Nama Pengguna"
        '
        'txtPasswordUser
        '
        Me.txtPasswordUser.Location = New System.Drawing.Point(138, 69)
        Me.txtPasswordUser.Name = "txtPasswordUser"
        Me.txtPasswordUser.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPasswordUser.Size = New System.Drawing.Size(161, 21)
        Me.txtPasswordUser.TabIndex = 27
        Me.txtPasswordUser.Text = "Pass"
        '
        'txtNamaUser
        '
        Me.txtNamaUser.Location = New System.Drawing.Point(138, 42)
        Me.txtNamaUser.Name = "txtNamaUser"
        Me.txtNamaUser.Size = New System.Drawing.Size(161, 21)
        Me.txtNamaUser.TabIndex = 26
        Me.txtNamaUser.Text = "Ixnorio"
        '
        'MainSchemeManager
        '
        Me.MainSchemeManager.Global.CurrentTheme = "LunaBlue"
        Me.MainSchemeManager.Global.InheritCurrentThemeFromWindows = False
        '
        'PanelKoneksi
        '
        Me.PanelKoneksi.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelKoneksi.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Solid
        Me.PanelKoneksi.Appearance.ShowBorders = False
        Me.PanelKoneksi.Controls.Add(Me.Label3)
        Me.PanelKoneksi.Controls.Add(Me.Label7)
        Me.PanelKoneksi.Controls.Add(Me.txtNamaDatabase)
        Me.PanelKoneksi.Controls.Add(Me.txtPasswordDatabase)
        Me.PanelKoneksi.Controls.Add(Me.CmdSambung)
        Me.PanelKoneksi.Controls.Add(Me.Label5)
        Me.PanelKoneksi.Controls.Add(Me.Label6)
        Me.PanelKoneksi.Controls.Add(Me.txtUserDatabase)
        Me.PanelKoneksi.Controls.Add(Me.txtServerIp)
        Me.PanelKoneksi.Location = New System.Drawing.Point(303, 212)
        Me.PanelKoneksi.Name = "PanelKoneksi"
        Me.PanelKoneksi.Size = New System.Drawing.Size(320, 130)
        Me.PanelKoneksi.TabIndex = 32
        Me.PanelKoneksi.Text = "QPanel1"
        Me.PanelKoneksi.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(21, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 19)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Database"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(21, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 19)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "Password"
        '
        'txtNamaDatabase
        '
        Me.txtNamaDatabase.AutoCompleteCustomSource.AddRange(New String() {"Pendaftaran"})
        Me.txtNamaDatabase.Location = New System.Drawing.Point(122, 77)
        Me.txtNamaDatabase.Name = "txtNamaDatabase"
        Me.txtNamaDatabase.Size = New System.Drawing.Size(177, 21)
        Me.txtNamaDatabase.TabIndex = 32
        '
        'txtPasswordDatabase
        '
        Me.txtPasswordDatabase.Location = New System.Drawing.Point(122, 53)
        Me.txtPasswordDatabase.Name = "txtPasswordDatabase"
        Me.txtPasswordDatabase.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPasswordDatabase.Size = New System.Drawing.Size(177, 21)
        Me.txtPasswordDatabase.TabIndex = 31
        '
        'CmdSambung
        '
        Me.CmdSambung.Image = Nothing
        Me.CmdSambung.Location = New System.Drawing.Point(215, 101)
        Me.CmdSambung.Name = "CmdSambung"
        Me.CmdSambung.Size = New System.Drawing.Size(84, 23)
        Me.CmdSambung.TabIndex = 30
        Me.CmdSambung.Text = "Sambungkan"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(21, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 19)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "User Name"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(21, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 19)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Server Ip"
        '
        'txtUserDatabase
        '
        Me.txtUserDatabase.Location = New System.Drawing.Point(122, 29)
        Me.txtUserDatabase.Name = "txtUserDatabase"
        Me.txtUserDatabase.Size = New System.Drawing.Size(177, 21)
        Me.txtUserDatabase.TabIndex = 27
        '
        'txtServerIp
        '
        Me.txtServerIp.AutoCompleteCustomSource.AddRange(New String() {"localhost", "127.0.0.1"})
        Me.txtServerIp.Location = New System.Drawing.Point(122, 6)
        Me.txtServerIp.Name = "txtServerIp"
        Me.txtServerIp.Size = New System.Drawing.Size(177, 21)
        Me.txtServerIp.TabIndex = 26
        '
        'PanelBackground
        '
        Me.PanelBackground.Controls.Add(Me.PanelLogin)
        Me.PanelBackground.Controls.Add(Me.PanelKoneksi)
        Me.PanelBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelBackground.Location = New System.Drawing.Point(0, 153)
        Me.PanelBackground.Name = "PanelBackground"
        Me.PanelBackground.Size = New System.Drawing.Size(928, 309)
        Me.PanelBackground.TabIndex = 34
        Me.PanelBackground.Text = "QPanel2"
        '
        'CaptionUtama
        '
        Me.CaptionUtama.ApplicationButton = Me.ApplicationButtonUtama
        Me.CaptionUtama.Configuration.Appearance.BorderWidth = 0
        Me.CaptionUtama.Configuration.IconConfiguration.Visible = Qios.DevSuite.Components.QTristateBool.[True]
        Me.CaptionUtama.LaunchBar = Me.LaunchBarUtama
        Me.CaptionUtama.Location = New System.Drawing.Point(0, 0)
        Me.CaptionUtama.Name = "CaptionUtama"
        Me.CaptionUtama.Size = New System.Drawing.Size(928, 28)
        Me.CaptionUtama.TabIndex = 35
        Me.CaptionUtama.Text = " "
        '
        'LaunchBarUtama
        '
        Me.LaunchBarUtama.Items.Add(Me.LaunchUpdate)
        Me.LaunchBarUtama.Items.Add(Me.LaunchBantuan)
        '
        'LaunchUpdate
        '
        Me.LaunchUpdate.Title = "Update"
        '
        'LaunchBantuan
        '
        Me.LaunchBantuan.Title = "Help"
        '
        'Menu_Utama
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(928, 462)
        Me.Controls.Add(Me.PanelBackground)
        Me.Controls.Add(Me.QRibbon_Menu)
        Me.Controls.Add(Me.CaptionUtama)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MinimumSize = New System.Drawing.Size(800, 400)
        Me.Name = "Menu_Utama"
        Me.Text = " "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.QRibbon_Menu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QRibbon_Menu.ResumeLayout(False)
        CType(Me.QRibbonPage_Menu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QRibbonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonPageLaporan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonPageLaporan.ResumeLayout(False)
        Me.PanelSyarat.ResumeLayout(False)
        Me.PanelSyarat.PerformLayout()
        Me.PanelPenerimaan.ResumeLayout(False)
        Me.PanelPenerimaan.PerformLayout()
        Me.QPanel1.ResumeLayout(False)
        Me.QPanel1.PerformLayout()
        Me.PanelLogin.ResumeLayout(False)
        Me.PanelLogin.PerformLayout()
        Me.PanelKoneksi.ResumeLayout(False)
        Me.PanelKoneksi.PerformLayout()
        Me.PanelBackground.ResumeLayout(False)
        CType(Me.CaptionUtama, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents QRibbon_Menu As Qios.DevSuite.Components.Ribbon.QRibbon
    Friend WithEvents QRibbonPage_Menu As Qios.DevSuite.Components.Ribbon.QRibbonPage
    Friend WithEvents RibbonBerkas As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents RibbonUser As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents RibbonSeting As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents QRibbonPage1 As Qios.DevSuite.Components.Ribbon.QRibbonPage
    Friend WithEvents CmdSiswa As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents CmdKeluar As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents RibbonTentang As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents PanelLogin As Qios.DevSuite.Components.QPanel
    Friend WithEvents CmdLogin As Qios.DevSuite.Components.QButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPasswordUser As Qios.DevSuite.Components.QInputBox
    Friend WithEvents txtNamaUser As Qios.DevSuite.Components.QInputBox
    Friend WithEvents CmdUser As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents CmdTema As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents TemaVistaBlack As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents TemaLunaBlue As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CmdLogOut As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents TemaSilver As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents CmdSeting As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents CmdHelp As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents CmdAbout As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents PanelKoneksi As Qios.DevSuite.Components.QPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtNamaDatabase As Qios.DevSuite.Components.QInputBox
    Friend WithEvents txtPasswordDatabase As Qios.DevSuite.Components.QInputBox
    Friend WithEvents CmdSambung As Qios.DevSuite.Components.QButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtUserDatabase As Qios.DevSuite.Components.QInputBox
    Friend WithEvents txtServerIp As Qios.DevSuite.Components.QInputBox
    Friend WithEvents CmdCancel As Qios.DevSuite.Components.QButton
    Friend WithEvents RibbonPanelOther As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents CmdStatistik As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents CmdDaftarSiswa As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents RibbonShapeBerkas As Qios.DevSuite.Components.QShape
    Friend WithEvents RibbonShapeUser As Qios.DevSuite.Components.QShape
    Friend WithEvents RibbonShapeSeting As Qios.DevSuite.Components.QShape
    Friend WithEvents RibbonShapeAkses As Qios.DevSuite.Components.QShape
    Friend WithEvents RibbonBackup As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents CmdBackup As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents CmdWebsite As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents RibbonShapeTentang As Qios.DevSuite.Components.QShape
    Friend WithEvents RibbonShapeOther As Qios.DevSuite.Components.QShape
    Friend WithEvents RibbonPanelInfo As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents ImageUser As Qios.DevSuite.Components.QCompositeImage
    Friend WithEvents QCompositeText1 As Qios.DevSuite.Components.QCompositeText
    Friend WithEvents QRibbonPanel1 As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents TxtInfoNamaUser As Qios.DevSuite.Components.QCompositeText
    Friend WithEvents TxtHakAksesUser As Qios.DevSuite.Components.QCompositeText
    Friend WithEvents RibbonPageLaporan As Qios.DevSuite.Components.Ribbon.QRibbonPage
    Friend WithEvents RibbonPanelLaporan As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents RibbonPanelFilterSiswaAwal As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents CompositeItemTglAwal As Qios.DevSuite.Components.QCompositeItemControl
    Friend WithEvents DateTimeAwalDaftar As System.Windows.Forms.DateTimePicker
    Friend WithEvents QCompositeText2 As Qios.DevSuite.Components.QCompositeText
    Friend WithEvents RibbonPanelFilterSiswaAkhir As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents QCompositeText3 As Qios.DevSuite.Components.QCompositeText
    Friend WithEvents CompositeItemTglAkhir As Qios.DevSuite.Components.QCompositeItemControl
    Friend WithEvents DateTimeTglAkhir As System.Windows.Forms.DateTimePicker
    Friend WithEvents RibbonPanelJurusan As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents CompositeItemJurusan As Qios.DevSuite.Components.QCompositeItemControl
    Friend WithEvents ComboFilterJurusan As Qios.DevSuite.Components.QComboBox
    Friend WithEvents RibbonPanelFilterSyarat As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents CompositeItemSyarat As Qios.DevSuite.Components.QCompositeItemControl
    Friend WithEvents PanelSyarat As Qios.DevSuite.Components.QPanel
    Friend WithEvents CheckBoxBelumLengkap As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxLengkap As System.Windows.Forms.CheckBox
    Friend WithEvents RibbonPanelPenerimaan As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents CompositeItemPanelPenerimaan As Qios.DevSuite.Components.QCompositeItemControl
    Friend WithEvents PanelPenerimaan As Qios.DevSuite.Components.QPanel
    Friend WithEvents CheckBoxBelumDiTerima As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDiterima As System.Windows.Forms.CheckBox
    Friend WithEvents MainSchemeManager As Qios.DevSuite.Components.QGlobalColorSchemeManager
    Friend WithEvents CmdPilihLaporan As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents CmdLaporanSiswa As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents CmdLaporanUser As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents CmdLaporanWali As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents CmdFilterJurusan As Qios.DevSuite.Components.QCompositeButton
    Friend WithEvents RibbonPanelFilterUser As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents QCompositeItemControl1 As Qios.DevSuite.Components.QCompositeItemControl
    Friend WithEvents QPanel1 As Qios.DevSuite.Components.QPanel
    Friend WithEvents CheckUserOnly As System.Windows.Forms.CheckBox
    Friend WithEvents CheckAdministrator As System.Windows.Forms.CheckBox
    Friend WithEvents PanelBackground As Qios.DevSuite.Components.QPanel
    Friend WithEvents CmdFilter As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents CmdOpsiFilterTgl As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents CmdOpsiFilterJurusan As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents CmdOpsiFilterKelengkapan As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents CmdOptFilterPenerimaan As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents CmdOpsiFilterAkses As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents CmdPendaftaran As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents CmdPrestasi As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents CaptionUtama As Qios.DevSuite.Components.Ribbon.QRibbonCaption
    Friend WithEvents ApplicationButtonUtama As Qios.DevSuite.Components.Ribbon.QRibbonApplicationButton
    Friend WithEvents LaunchBarUtama As Qios.DevSuite.Components.Ribbon.QRibbonLaunchBar
    Friend WithEvents LaunchUpdate As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents LaunchBantuan As Qios.DevSuite.Components.Ribbon.QRibbonItem

End Class
