<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Chart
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
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.TabChart = New Qios.DevSuite.Components.QTabControl()
        Me.TabChartSiswa = New Qios.DevSuite.Components.QTabPage()
        Me.LabelBEng = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LabelBInd = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabelMTK = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LabelIPS = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LabelIPA = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelJmlLuar = New System.Windows.Forms.Label()
        Me.LabelJmlKudus = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelJmlWanita = New System.Windows.Forms.Label()
        Me.LabelJmlPria = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ChartNilai = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart_JenisKelamin = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart_Alamat = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabChartJurusan = New Qios.DevSuite.Components.QTabPage()
        Me.Chart_Jurusan = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.QPanel1 = New Qios.DevSuite.Components.QPanel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TabelJurusan = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.GroupOptChart = New System.Windows.Forms.GroupBox()
        Me.OptChartRadar = New System.Windows.Forms.RadioButton()
        Me.OptChartBar = New System.Windows.Forms.RadioButton()
        Me.OptChartFunnel = New System.Windows.Forms.RadioButton()
        Me.OptChartDonat = New System.Windows.Forms.RadioButton()
        Me.txt_ChartJurursan = New System.Windows.Forms.Label()
        Me.TabSetingChart = New Qios.DevSuite.Components.QTabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CmdSetChart = New Qios.DevSuite.Components.QButton()
        Me.GroupTipeChart = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OptTipeRadar = New System.Windows.Forms.RadioButton()
        Me.OptTipeBaris = New System.Windows.Forms.RadioButton()
        Me.OptTipeFunnel = New System.Windows.Forms.RadioButton()
        Me.OptTipeDonat = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtInterval = New Qios.DevSuite.Components.QTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.OptReloadOFF = New System.Windows.Forms.RadioButton()
        Me.OptReloadON = New System.Windows.Forms.RadioButton()
        Me.TabShape = New Qios.DevSuite.Components.QShape()
        Me.TimerReloadChart = New System.Windows.Forms.Timer(Me.components)
        CType(Me.TabChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabChart.SuspendLayout()
        Me.TabChartSiswa.SuspendLayout()
        CType(Me.ChartNilai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart_JenisKelamin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart_Alamat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabChartJurusan.SuspendLayout()
        CType(Me.Chart_Jurusan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QPanel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupOptChart.SuspendLayout()
        Me.TabSetingChart.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupTipeChart.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabChart
        '
        Me.TabChart.ActiveTabPage = Me.TabChartSiswa
        Me.TabChart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.TabChart.Controls.Add(Me.TabChartSiswa)
        Me.TabChart.Controls.Add(Me.TabChartJurusan)
        Me.TabChart.Controls.Add(Me.TabSetingChart)
        Me.TabChart.Location = New System.Drawing.Point(31, 0)
        Me.TabChart.Name = "TabChart"
        Me.TabChart.PersistGuid = New System.Guid("0d120cae-1170-4c4d-af96-253e20f7b820")
        Me.TabChart.Size = New System.Drawing.Size(934, 584)
        Me.TabChart.TabIndex = 0
        Me.TabChart.TabStripTopConfiguration.ButtonConfiguration.Appearance.Shape = Me.TabShape
        Me.TabChart.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(False, False, False, False)
        Me.TabChart.Text = "Chart Pendaftaran"
        '
        'TabChartSiswa
        '
        Me.TabChartSiswa.ButtonOrder = 0
        Me.TabChartSiswa.Controls.Add(Me.LabelBEng)
        Me.TabChartSiswa.Controls.Add(Me.Label16)
        Me.TabChartSiswa.Controls.Add(Me.LabelBInd)
        Me.TabChartSiswa.Controls.Add(Me.Label14)
        Me.TabChartSiswa.Controls.Add(Me.LabelMTK)
        Me.TabChartSiswa.Controls.Add(Me.Label12)
        Me.TabChartSiswa.Controls.Add(Me.LabelIPS)
        Me.TabChartSiswa.Controls.Add(Me.Label10)
        Me.TabChartSiswa.Controls.Add(Me.LabelIPA)
        Me.TabChartSiswa.Controls.Add(Me.Label8)
        Me.TabChartSiswa.Controls.Add(Me.LabelJmlLuar)
        Me.TabChartSiswa.Controls.Add(Me.LabelJmlKudus)
        Me.TabChartSiswa.Controls.Add(Me.Label6)
        Me.TabChartSiswa.Controls.Add(Me.Label5)
        Me.TabChartSiswa.Controls.Add(Me.LabelJmlWanita)
        Me.TabChartSiswa.Controls.Add(Me.LabelJmlPria)
        Me.TabChartSiswa.Controls.Add(Me.Label4)
        Me.TabChartSiswa.Controls.Add(Me.Label3)
        Me.TabChartSiswa.Controls.Add(Me.ChartNilai)
        Me.TabChartSiswa.Controls.Add(Me.Chart_JenisKelamin)
        Me.TabChartSiswa.Controls.Add(Me.Chart_Alamat)
        Me.TabChartSiswa.Location = New System.Drawing.Point(0, 30)
        Me.TabChartSiswa.Name = "TabChartSiswa"
        Me.TabChartSiswa.PersistGuid = New System.Guid("4ed5d085-39b3-4903-9619-0032970eb471")
        Me.TabChartSiswa.Size = New System.Drawing.Size(932, 552)
        Me.TabChartSiswa.Text = "Grafik Siswa"
        '
        'LabelBEng
        '
        Me.LabelBEng.AutoSize = True
        Me.LabelBEng.BackColor = System.Drawing.Color.White
        Me.LabelBEng.Location = New System.Drawing.Point(882, 393)
        Me.LabelBEng.Name = "LabelBEng"
        Me.LabelBEng.Size = New System.Drawing.Size(13, 15)
        Me.LabelBEng.TabIndex = 23
        Me.LabelBEng.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(808, 391)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 15)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "B Eng         :"
        '
        'LabelBInd
        '
        Me.LabelBInd.AutoSize = True
        Me.LabelBInd.BackColor = System.Drawing.Color.White
        Me.LabelBInd.Location = New System.Drawing.Point(882, 368)
        Me.LabelBInd.Name = "LabelBInd"
        Me.LabelBInd.Size = New System.Drawing.Size(13, 15)
        Me.LabelBInd.TabIndex = 21
        Me.LabelBInd.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(808, 366)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 15)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "B Ind          :"
        '
        'LabelMTK
        '
        Me.LabelMTK.AutoSize = True
        Me.LabelMTK.BackColor = System.Drawing.Color.White
        Me.LabelMTK.Location = New System.Drawing.Point(882, 343)
        Me.LabelMTK.Name = "LabelMTK"
        Me.LabelMTK.Size = New System.Drawing.Size(13, 15)
        Me.LabelMTK.TabIndex = 19
        Me.LabelMTK.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(808, 341)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 15)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "MTK           :"
        '
        'LabelIPS
        '
        Me.LabelIPS.AutoSize = True
        Me.LabelIPS.BackColor = System.Drawing.Color.White
        Me.LabelIPS.Location = New System.Drawing.Point(882, 323)
        Me.LabelIPS.Name = "LabelIPS"
        Me.LabelIPS.Size = New System.Drawing.Size(13, 15)
        Me.LabelIPS.TabIndex = 17
        Me.LabelIPS.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(808, 321)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 15)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "IPS              :"
        '
        'LabelIPA
        '
        Me.LabelIPA.AutoSize = True
        Me.LabelIPA.BackColor = System.Drawing.Color.White
        Me.LabelIPA.Location = New System.Drawing.Point(882, 299)
        Me.LabelIPA.Name = "LabelIPA"
        Me.LabelIPA.Size = New System.Drawing.Size(13, 15)
        Me.LabelIPA.TabIndex = 15
        Me.LabelIPA.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(808, 297)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 15)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "IPA             :"
        '
        'LabelJmlLuar
        '
        Me.LabelJmlLuar.AutoSize = True
        Me.LabelJmlLuar.BackColor = System.Drawing.Color.White
        Me.LabelJmlLuar.Location = New System.Drawing.Point(874, 72)
        Me.LabelJmlLuar.Name = "LabelJmlLuar"
        Me.LabelJmlLuar.Size = New System.Drawing.Size(13, 15)
        Me.LabelJmlLuar.TabIndex = 13
        Me.LabelJmlLuar.Text = "0"
        '
        'LabelJmlKudus
        '
        Me.LabelJmlKudus.AutoSize = True
        Me.LabelJmlKudus.BackColor = System.Drawing.Color.White
        Me.LabelJmlKudus.Location = New System.Drawing.Point(874, 52)
        Me.LabelJmlKudus.Name = "LabelJmlKudus"
        Me.LabelJmlKudus.Size = New System.Drawing.Size(13, 15)
        Me.LabelJmlKudus.TabIndex = 12
        Me.LabelJmlKudus.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(793, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 15)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Luar Kudus  :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(792, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 15)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Kudus           :"
        '
        'LabelJmlWanita
        '
        Me.LabelJmlWanita.AutoSize = True
        Me.LabelJmlWanita.BackColor = System.Drawing.Color.White
        Me.LabelJmlWanita.Location = New System.Drawing.Point(462, 72)
        Me.LabelJmlWanita.Name = "LabelJmlWanita"
        Me.LabelJmlWanita.Size = New System.Drawing.Size(13, 15)
        Me.LabelJmlWanita.TabIndex = 9
        Me.LabelJmlWanita.Text = "0"
        '
        'LabelJmlPria
        '
        Me.LabelJmlPria.AutoSize = True
        Me.LabelJmlPria.BackColor = System.Drawing.Color.White
        Me.LabelJmlPria.Location = New System.Drawing.Point(462, 52)
        Me.LabelJmlPria.Name = "LabelJmlPria"
        Me.LabelJmlPria.Size = New System.Drawing.Size(13, 15)
        Me.LabelJmlPria.TabIndex = 8
        Me.LabelJmlPria.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(376, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Perempuan   :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(376, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Laki - laki       :"
        '
        'ChartNilai
        '
        Me.ChartNilai.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartArea1.Area3DStyle.Enable3D = True
        ChartArea1.Name = "ChartArea1"
        Me.ChartNilai.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.ChartNilai.Legends.Add(Legend1)
        Me.ChartNilai.Location = New System.Drawing.Point(10, 256)
        Me.ChartNilai.Name = "ChartNilai"
        Series1.ChartArea = "ChartArea1"
        Series1.Legend = "Legend1"
        Series1.Name = "Nilai"
        Me.ChartNilai.Series.Add(Series1)
        Me.ChartNilai.Size = New System.Drawing.Size(909, 285)
        Me.ChartNilai.TabIndex = 5
        Me.ChartNilai.Text = "Chart1"
        '
        'Chart_JenisKelamin
        '
        ChartArea2.Area3DStyle.Enable3D = True
        ChartArea2.Name = "ChartArea1"
        Me.Chart_JenisKelamin.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.Chart_JenisKelamin.Legends.Add(Legend2)
        Me.Chart_JenisKelamin.Location = New System.Drawing.Point(10, 14)
        Me.Chart_JenisKelamin.Name = "Chart_JenisKelamin"
        Series2.ChartArea = "ChartArea1"
        Series2.Legend = "Legend1"
        Series2.Name = "Jenis Kelamin"
        Me.Chart_JenisKelamin.Series.Add(Series2)
        Me.Chart_JenisKelamin.Size = New System.Drawing.Size(493, 235)
        Me.Chart_JenisKelamin.TabIndex = 3
        Me.Chart_JenisKelamin.Text = "Chart1"
        '
        'Chart_Alamat
        '
        Me.Chart_Alamat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartArea3.Area3DStyle.Enable3D = True
        ChartArea3.Name = "ChartArea1"
        Me.Chart_Alamat.ChartAreas.Add(ChartArea3)
        Legend3.Name = "Legend1"
        Me.Chart_Alamat.Legends.Add(Legend3)
        Me.Chart_Alamat.Location = New System.Drawing.Point(511, 14)
        Me.Chart_Alamat.Name = "Chart_Alamat"
        Series3.ChartArea = "ChartArea1"
        Series3.Legend = "Legend1"
        Series3.Name = "Alamat Siswa"
        Me.Chart_Alamat.Series.Add(Series3)
        Me.Chart_Alamat.Size = New System.Drawing.Size(408, 235)
        Me.Chart_Alamat.TabIndex = 4
        Me.Chart_Alamat.Text = "Chart1"
        '
        'TabChartJurusan
        '
        Me.TabChartJurusan.ButtonOrder = 1
        Me.TabChartJurusan.Controls.Add(Me.Chart_Jurusan)
        Me.TabChartJurusan.Controls.Add(Me.QPanel1)
        Me.TabChartJurusan.Controls.Add(Me.txt_ChartJurursan)
        Me.TabChartJurusan.Location = New System.Drawing.Point(0, 30)
        Me.TabChartJurusan.Name = "TabChartJurusan"
        Me.TabChartJurusan.PersistGuid = New System.Guid("1e73eac3-41b7-45a8-80e9-976d30c7a2b3")
        Me.TabChartJurusan.Size = New System.Drawing.Size(934, 554)
        Me.TabChartJurusan.Text = "Grafik Jurusan"
        '
        'Chart_Jurusan
        '
        Me.Chart_Jurusan.Anchor = System.Windows.Forms.AnchorStyles.None
        ChartArea4.Area3DStyle.Enable3D = True
        ChartArea4.Name = "ChartArea1"
        Me.Chart_Jurusan.ChartAreas.Add(ChartArea4)
        Legend4.Enabled = False
        Legend4.Name = "LegendJurusan"
        Me.Chart_Jurusan.Legends.Add(Legend4)
        Me.Chart_Jurusan.Location = New System.Drawing.Point(8, 40)
        Me.Chart_Jurusan.Name = "Chart_Jurusan"
        Me.Chart_Jurusan.PaletteCustomColors = New System.Drawing.Color() {System.Drawing.Color.Lavender, System.Drawing.Color.Tomato, System.Drawing.Color.Orange, System.Drawing.Color.SteelBlue, System.Drawing.Color.MediumTurquoise}
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Series4.Legend = "LegendJurusan"
        Series4.Name = "Siswa Perjurusan"
        Series4.YValuesPerPoint = 2
        Me.Chart_Jurusan.Series.Add(Series4)
        Me.Chart_Jurusan.Size = New System.Drawing.Size(645, 458)
        Me.Chart_Jurusan.TabIndex = 5
        '
        'QPanel1
        '
        Me.QPanel1.Appearance.BackgroundStyle = CType(2, Qios.DevSuite.Components.QColorStyle)
        Me.QPanel1.ColorScheme.PanelBorder.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QPanel1.Controls.Add(Me.GroupBox4)
        Me.QPanel1.Controls.Add(Me.GroupOptChart)
        Me.QPanel1.Location = New System.Drawing.Point(661, 42)
        Me.QPanel1.Name = "QPanel1"
        Me.QPanel1.Size = New System.Drawing.Size(260, 458)
        Me.QPanel1.TabIndex = 7
        Me.QPanel1.Text = "QPanel1"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.TabelJurusan)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 165)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(226, 278)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Detail Jurusan"
        '
        'TabelJurusan
        '
        Me.TabelJurusan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TabelJurusan.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.TabelJurusan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabelJurusan.FullRowSelect = True
        Me.TabelJurusan.GridLines = True
        Me.TabelJurusan.Location = New System.Drawing.Point(3, 19)
        Me.TabelJurusan.MultiSelect = False
        Me.TabelJurusan.Name = "TabelJurusan"
        Me.TabelJurusan.Size = New System.Drawing.Size(220, 256)
        Me.TabelJurusan.TabIndex = 1
        Me.TabelJurusan.UseCompatibleStateImageBehavior = False
        Me.TabelJurusan.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Nama Jurusan"
        Me.ColumnHeader1.Width = 155
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Jml Siswa"
        Me.ColumnHeader2.Width = 65
        '
        'GroupOptChart
        '
        Me.GroupOptChart.BackColor = System.Drawing.Color.Transparent
        Me.GroupOptChart.Controls.Add(Me.OptChartRadar)
        Me.GroupOptChart.Controls.Add(Me.OptChartBar)
        Me.GroupOptChart.Controls.Add(Me.OptChartFunnel)
        Me.GroupOptChart.Controls.Add(Me.OptChartDonat)
        Me.GroupOptChart.Location = New System.Drawing.Point(16, 13)
        Me.GroupOptChart.Name = "GroupOptChart"
        Me.GroupOptChart.Size = New System.Drawing.Size(226, 146)
        Me.GroupOptChart.TabIndex = 0
        Me.GroupOptChart.TabStop = False
        Me.GroupOptChart.Text = "Pilih Tipe Grafik"
        '
        'OptChartRadar
        '
        Me.OptChartRadar.AutoSize = True
        Me.OptChartRadar.Location = New System.Drawing.Point(52, 105)
        Me.OptChartRadar.Name = "OptChartRadar"
        Me.OptChartRadar.Size = New System.Drawing.Size(115, 19)
        Me.OptChartRadar.TabIndex = 3
        Me.OptChartRadar.TabStop = True
        Me.OptChartRadar.Text = "Tipe Grafik Radar"
        Me.OptChartRadar.UseVisualStyleBackColor = True
        '
        'OptChartBar
        '
        Me.OptChartBar.AutoSize = True
        Me.OptChartBar.Location = New System.Drawing.Point(52, 55)
        Me.OptChartBar.Name = "OptChartBar"
        Me.OptChartBar.Size = New System.Drawing.Size(110, 19)
        Me.OptChartBar.TabIndex = 2
        Me.OptChartBar.TabStop = True
        Me.OptChartBar.Text = "Tipe Grafik Baris"
        Me.OptChartBar.UseVisualStyleBackColor = True
        '
        'OptChartFunnel
        '
        Me.OptChartFunnel.AutoSize = True
        Me.OptChartFunnel.Location = New System.Drawing.Point(52, 80)
        Me.OptChartFunnel.Name = "OptChartFunnel"
        Me.OptChartFunnel.Size = New System.Drawing.Size(121, 19)
        Me.OptChartFunnel.TabIndex = 1
        Me.OptChartFunnel.TabStop = True
        Me.OptChartFunnel.Text = "Tipe Grafik Funnel"
        Me.OptChartFunnel.UseVisualStyleBackColor = True
        '
        'OptChartDonat
        '
        Me.OptChartDonat.AutoSize = True
        Me.OptChartDonat.Location = New System.Drawing.Point(52, 30)
        Me.OptChartDonat.Name = "OptChartDonat"
        Me.OptChartDonat.Size = New System.Drawing.Size(117, 19)
        Me.OptChartDonat.TabIndex = 0
        Me.OptChartDonat.TabStop = True
        Me.OptChartDonat.Text = "Tipe Grafik Donat"
        Me.OptChartDonat.UseVisualStyleBackColor = True
        '
        'txt_ChartJurursan
        '
        Me.txt_ChartJurursan.AutoSize = True
        Me.txt_ChartJurursan.BackColor = System.Drawing.Color.Transparent
        Me.txt_ChartJurursan.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ChartJurursan.ForeColor = System.Drawing.Color.Black
        Me.txt_ChartJurursan.Location = New System.Drawing.Point(6, 8)
        Me.txt_ChartJurursan.Name = "txt_ChartJurursan"
        Me.txt_ChartJurursan.Size = New System.Drawing.Size(279, 24)
        Me.txt_ChartJurursan.TabIndex = 6
        Me.txt_ChartJurursan.Text = "Perbandingan Siswa Perjurusan"
        '
        'TabSetingChart
        '
        Me.TabSetingChart.ButtonOrder = 2
        Me.TabSetingChart.Controls.Add(Me.GroupBox1)
        Me.TabSetingChart.Location = New System.Drawing.Point(0, 30)
        Me.TabSetingChart.Name = "TabSetingChart"
        Me.TabSetingChart.PersistGuid = New System.Guid("25f86908-fb57-4ced-9b85-3e74c8478d6c")
        Me.TabSetingChart.Size = New System.Drawing.Size(934, 554)
        Me.TabSetingChart.Text = "Seting Chart"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.CmdSetChart)
        Me.GroupBox1.Controls.Add(Me.GroupTipeChart)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 17)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(910, 159)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Seting Auto Reload"
        '
        'CmdSetChart
        '
        Me.CmdSetChart.Image = Nothing
        Me.CmdSetChart.Location = New System.Drawing.Point(820, 129)
        Me.CmdSetChart.Name = "CmdSetChart"
        Me.CmdSetChart.Size = New System.Drawing.Size(75, 23)
        Me.CmdSetChart.TabIndex = 5
        Me.CmdSetChart.Text = "Simpan"
        '
        'GroupTipeChart
        '
        Me.GroupTipeChart.Controls.Add(Me.Label2)
        Me.GroupTipeChart.Controls.Add(Me.OptTipeRadar)
        Me.GroupTipeChart.Controls.Add(Me.OptTipeBaris)
        Me.GroupTipeChart.Controls.Add(Me.OptTipeFunnel)
        Me.GroupTipeChart.Controls.Add(Me.OptTipeDonat)
        Me.GroupTipeChart.Location = New System.Drawing.Point(218, 23)
        Me.GroupTipeChart.Name = "GroupTipeChart"
        Me.GroupTipeChart.Size = New System.Drawing.Size(677, 100)
        Me.GroupTipeChart.TabIndex = 4
        Me.GroupTipeChart.TabStop = False
        Me.GroupTipeChart.Text = "Default Tipe Chart Jurusan"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(306, 45)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Pilih Tipe Grafik yang ingin di tampilkan" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ketika Menu Grafik di buka pilih pada opt" & _
            "ion di samping " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "klik simpan untuk menentukan !"
        '
        'OptTipeRadar
        '
        Me.OptTipeRadar.AutoSize = True
        Me.OptTipeRadar.Location = New System.Drawing.Point(534, 57)
        Me.OptTipeRadar.Name = "OptTipeRadar"
        Me.OptTipeRadar.Size = New System.Drawing.Size(115, 19)
        Me.OptTipeRadar.TabIndex = 7
        Me.OptTipeRadar.TabStop = True
        Me.OptTipeRadar.Text = "Tipe Grafik Radar"
        Me.OptTipeRadar.UseVisualStyleBackColor = True
        '
        'OptTipeBaris
        '
        Me.OptTipeBaris.AutoSize = True
        Me.OptTipeBaris.Location = New System.Drawing.Point(397, 57)
        Me.OptTipeBaris.Name = "OptTipeBaris"
        Me.OptTipeBaris.Size = New System.Drawing.Size(110, 19)
        Me.OptTipeBaris.TabIndex = 6
        Me.OptTipeBaris.TabStop = True
        Me.OptTipeBaris.Text = "Tipe Grafik Baris"
        Me.OptTipeBaris.UseVisualStyleBackColor = True
        '
        'OptTipeFunnel
        '
        Me.OptTipeFunnel.AutoSize = True
        Me.OptTipeFunnel.Location = New System.Drawing.Point(534, 26)
        Me.OptTipeFunnel.Name = "OptTipeFunnel"
        Me.OptTipeFunnel.Size = New System.Drawing.Size(121, 19)
        Me.OptTipeFunnel.TabIndex = 5
        Me.OptTipeFunnel.TabStop = True
        Me.OptTipeFunnel.Text = "Tipe Grafik Funnel"
        Me.OptTipeFunnel.UseVisualStyleBackColor = True
        '
        'OptTipeDonat
        '
        Me.OptTipeDonat.AutoSize = True
        Me.OptTipeDonat.Location = New System.Drawing.Point(397, 26)
        Me.OptTipeDonat.Name = "OptTipeDonat"
        Me.OptTipeDonat.Size = New System.Drawing.Size(117, 19)
        Me.OptTipeDonat.TabIndex = 4
        Me.OptTipeDonat.TabStop = True
        Me.OptTipeDonat.Text = "Tipe Grafik Donat"
        Me.OptTipeDonat.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtInterval)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(18, 75)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(193, 48)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Interval Reload"
        '
        'txtInterval
        '
        Me.txtInterval.Location = New System.Drawing.Point(114, 17)
        Me.txtInterval.Name = "txtInterval"
        Me.txtInterval.Size = New System.Drawing.Size(59, 21)
        Me.txtInterval.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Interval Reload : "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.OptReloadOFF)
        Me.GroupBox2.Controls.Add(Me.OptReloadON)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 22)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(193, 47)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Set Setatus"
        '
        'OptReloadOFF
        '
        Me.OptReloadOFF.AutoSize = True
        Me.OptReloadOFF.Location = New System.Drawing.Point(120, 19)
        Me.OptReloadOFF.Name = "OptReloadOFF"
        Me.OptReloadOFF.Size = New System.Drawing.Size(46, 19)
        Me.OptReloadOFF.TabIndex = 1
        Me.OptReloadOFF.TabStop = True
        Me.OptReloadOFF.Text = "OFF"
        Me.OptReloadOFF.UseVisualStyleBackColor = True
        '
        'OptReloadON
        '
        Me.OptReloadON.AutoSize = True
        Me.OptReloadON.Location = New System.Drawing.Point(26, 19)
        Me.OptReloadON.Name = "OptReloadON"
        Me.OptReloadON.Size = New System.Drawing.Size(43, 19)
        Me.OptReloadON.TabIndex = 0
        Me.OptReloadON.TabStop = True
        Me.OptReloadON.Text = "ON"
        Me.OptReloadON.UseVisualStyleBackColor = True
        '
        'TabShape
        '
        Me.TabShape.ClonedBaseShapeType = CType(8, Qios.DevSuite.Components.QBaseShapeType)
        '
        'TimerReloadChart
        '
        '
        'Chart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(996, 584)
        Me.Controls.Add(Me.TabChart)
        Me.Name = "Chart"
        Me.Text = "Statistik Chart"
        CType(Me.TabChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabChart.ResumeLayout(False)
        Me.TabChartSiswa.ResumeLayout(False)
        Me.TabChartSiswa.PerformLayout()
        CType(Me.ChartNilai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart_JenisKelamin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart_Alamat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabChartJurusan.ResumeLayout(False)
        Me.TabChartJurusan.PerformLayout()
        CType(Me.Chart_Jurusan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QPanel1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupOptChart.ResumeLayout(False)
        Me.GroupOptChart.PerformLayout()
        Me.TabSetingChart.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupTipeChart.ResumeLayout(False)
        Me.GroupTipeChart.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabChart As Qios.DevSuite.Components.QTabControl
    Friend WithEvents TabChartSiswa As Qios.DevSuite.Components.QTabPage
    Friend WithEvents ChartNilai As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart_JenisKelamin As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart_Alamat As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabChartJurusan As Qios.DevSuite.Components.QTabPage
    Friend WithEvents txt_ChartJurursan As System.Windows.Forms.Label
    Friend WithEvents Chart_Jurusan As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabShape As Qios.DevSuite.Components.QShape
    Friend WithEvents QPanel1 As Qios.DevSuite.Components.QPanel
    Friend WithEvents GroupOptChart As System.Windows.Forms.GroupBox
    Friend WithEvents OptChartBar As System.Windows.Forms.RadioButton
    Friend WithEvents OptChartFunnel As System.Windows.Forms.RadioButton
    Friend WithEvents OptChartDonat As System.Windows.Forms.RadioButton
    Friend WithEvents OptChartRadar As System.Windows.Forms.RadioButton
    Friend WithEvents TabSetingChart As Qios.DevSuite.Components.QTabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CmdSetChart As Qios.DevSuite.Components.QButton
    Friend WithEvents GroupTipeChart As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OptTipeRadar As System.Windows.Forms.RadioButton
    Friend WithEvents OptTipeBaris As System.Windows.Forms.RadioButton
    Friend WithEvents OptTipeFunnel As System.Windows.Forms.RadioButton
    Friend WithEvents OptTipeDonat As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OptReloadOFF As System.Windows.Forms.RadioButton
    Friend WithEvents OptReloadON As System.Windows.Forms.RadioButton
    Friend WithEvents TimerReloadChart As System.Windows.Forms.Timer
    Friend WithEvents LabelJmlWanita As System.Windows.Forms.Label
    Friend WithEvents LabelJmlPria As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelJmlLuar As System.Windows.Forms.Label
    Friend WithEvents LabelJmlKudus As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelBEng As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LabelBInd As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LabelMTK As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LabelIPS As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LabelIPA As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtInterval As Qios.DevSuite.Components.QTextBox
    Friend WithEvents TabelJurusan As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
End Class
