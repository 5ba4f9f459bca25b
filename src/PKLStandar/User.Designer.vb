<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class User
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
        Me.tabel_user = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CmdTambah = New Qios.DevSuite.Components.QButton()
        Me.QPanel1 = New Qios.DevSuite.Components.QPanel()
        Me.txt_cari = New System.Windows.Forms.TextBox()
        Me.lbl_cari = New System.Windows.Forms.Label()
        Me.Combo_cari = New System.Windows.Forms.ComboBox()
        Me.CmdFoto = New Qios.DevSuite.Components.QButton()
        Me.CmdUpdate = New Qios.DevSuite.Components.QButton()
        Me.CmdHapus = New Qios.DevSuite.Components.QButton()
        Me.CmdSimpan = New Qios.DevSuite.Components.QButton()
        Me.BoxFoto = New System.Windows.Forms.PictureBox()
        Me.txt_id_user = New System.Windows.Forms.TextBox()
        Me.txt_password = New System.Windows.Forms.TextBox()
        Me.txt_nama_user = New System.Windows.Forms.TextBox()
        Me.QPanel2 = New Qios.DevSuite.Components.QPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Check_admin = New System.Windows.Forms.RadioButton()
        Me.Check_user = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabShape = New Qios.DevSuite.Components.QShape()
        Me.QPanel3 = New Qios.DevSuite.Components.QPanel()
        Me.QPanel1.SuspendLayout()
        CType(Me.BoxFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QPanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.QPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabel_user
        '
        Me.tabel_user.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabel_user.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.tabel_user.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabel_user.FullRowSelect = True
        Me.tabel_user.GridLines = True
        Me.tabel_user.Location = New System.Drawing.Point(0, 197)
        Me.tabel_user.Name = "tabel_user"
        Me.tabel_user.Size = New System.Drawing.Size(798, 278)
        Me.tabel_user.TabIndex = 28
        Me.tabel_user.UseCompatibleStateImageBehavior = False
        Me.tabel_user.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Id User"
        Me.ColumnHeader1.Width = 85
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "User Name"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 114
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Hak Akses"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 111
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Password"
        Me.ColumnHeader4.Width = 119
        '
        'CmdTambah
        '
        Me.CmdTambah.Image = Nothing
        Me.CmdTambah.Location = New System.Drawing.Point(142, 106)
        Me.CmdTambah.Name = "CmdTambah"
        Me.CmdTambah.Size = New System.Drawing.Size(75, 23)
        Me.CmdTambah.TabIndex = 81
        Me.CmdTambah.Text = "Tambah"
        '
        'QPanel1
        '
        Me.QPanel1.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.[Transparent]
        Me.QPanel1.Appearance.ShowBorders = False
        Me.QPanel1.Controls.Add(Me.txt_cari)
        Me.QPanel1.Controls.Add(Me.lbl_cari)
        Me.QPanel1.Controls.Add(Me.Combo_cari)
        Me.QPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.QPanel1.Location = New System.Drawing.Point(0, 145)
        Me.QPanel1.Name = "QPanel1"
        Me.QPanel1.Size = New System.Drawing.Size(798, 52)
        Me.QPanel1.TabIndex = 81
        Me.QPanel1.Text = "QPanel1"
        '
        'txt_cari
        '
        Me.txt_cari.Location = New System.Drawing.Point(397, 14)
        Me.txt_cari.Name = "txt_cari"
        Me.txt_cari.Size = New System.Drawing.Size(267, 23)
        Me.txt_cari.TabIndex = 74
        '
        'lbl_cari
        '
        Me.lbl_cari.AutoSize = True
        Me.lbl_cari.BackColor = System.Drawing.Color.Transparent
        Me.lbl_cari.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.lbl_cari.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lbl_cari.Location = New System.Drawing.Point(144, 17)
        Me.lbl_cari.Name = "lbl_cari"
        Me.lbl_cari.Size = New System.Drawing.Size(152, 16)
        Me.lbl_cari.TabIndex = 73
        Me.lbl_cari.Text = "Cari Siswa Berdasarkan"
        '
        'Combo_cari
        '
        Me.Combo_cari.FormattingEnabled = True
        Me.Combo_cari.Items.AddRange(New Object() {"Id User", "User Name"})
        Me.Combo_cari.Location = New System.Drawing.Point(302, 15)
        Me.Combo_cari.Name = "Combo_cari"
        Me.Combo_cari.Size = New System.Drawing.Size(87, 23)
        Me.Combo_cari.TabIndex = 75
        Me.Combo_cari.Text = "User Name"
        '
        'CmdFoto
        '
        Me.CmdFoto.Image = Nothing
        Me.CmdFoto.Location = New System.Drawing.Point(460, 106)
        Me.CmdFoto.Name = "CmdFoto"
        Me.CmdFoto.Size = New System.Drawing.Size(75, 23)
        Me.CmdFoto.TabIndex = 79
        Me.CmdFoto.Text = "Pilih Foto"
        '
        'CmdUpdate
        '
        Me.CmdUpdate.Enabled = False
        Me.CmdUpdate.Image = Nothing
        Me.CmdUpdate.Location = New System.Drawing.Point(301, 107)
        Me.CmdUpdate.Name = "CmdUpdate"
        Me.CmdUpdate.Size = New System.Drawing.Size(75, 23)
        Me.CmdUpdate.TabIndex = 78
        Me.CmdUpdate.Text = "Update"
        '
        'CmdHapus
        '
        Me.CmdHapus.Enabled = False
        Me.CmdHapus.Image = Nothing
        Me.CmdHapus.Location = New System.Drawing.Point(380, 107)
        Me.CmdHapus.Name = "CmdHapus"
        Me.CmdHapus.Size = New System.Drawing.Size(75, 23)
        Me.CmdHapus.TabIndex = 77
        Me.CmdHapus.Text = "Hapus"
        '
        'CmdSimpan
        '
        Me.CmdSimpan.Enabled = False
        Me.CmdSimpan.Image = Nothing
        Me.CmdSimpan.Location = New System.Drawing.Point(222, 106)
        Me.CmdSimpan.Name = "CmdSimpan"
        Me.CmdSimpan.Size = New System.Drawing.Size(75, 23)
        Me.CmdSimpan.TabIndex = 76
        Me.CmdSimpan.Text = "Simpan"
        '
        'BoxFoto
        '
        Me.BoxFoto.BackColor = System.Drawing.Color.White
        Me.BoxFoto.Location = New System.Drawing.Point(542, 20)
        Me.BoxFoto.Name = "BoxFoto"
        Me.BoxFoto.Size = New System.Drawing.Size(122, 111)
        Me.BoxFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BoxFoto.TabIndex = 72
        Me.BoxFoto.TabStop = False
        '
        'txt_id_user
        '
        Me.txt_id_user.Enabled = False
        Me.txt_id_user.Location = New System.Drawing.Point(223, 19)
        Me.txt_id_user.Name = "txt_id_user"
        Me.txt_id_user.Size = New System.Drawing.Size(157, 23)
        Me.txt_id_user.TabIndex = 69
        '
        'txt_password
        '
        Me.txt_password.Location = New System.Drawing.Point(223, 75)
        Me.txt_password.Name = "txt_password"
        Me.txt_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_password.Size = New System.Drawing.Size(157, 23)
        Me.txt_password.TabIndex = 71
        '
        'txt_nama_user
        '
        Me.txt_nama_user.Location = New System.Drawing.Point(223, 47)
        Me.txt_nama_user.Name = "txt_nama_user"
        Me.txt_nama_user.Size = New System.Drawing.Size(157, 23)
        Me.txt_nama_user.TabIndex = 70
        '
        'QPanel2
        '
        Me.QPanel2.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.[Transparent]
        Me.QPanel2.Appearance.ShowBorders = False
        Me.QPanel2.Controls.Add(Me.GroupBox1)
        Me.QPanel2.Controls.Add(Me.CmdTambah)
        Me.QPanel2.Controls.Add(Me.Label2)
        Me.QPanel2.Controls.Add(Me.Label1)
        Me.QPanel2.Controls.Add(Me.CmdFoto)
        Me.QPanel2.Controls.Add(Me.Label4)
        Me.QPanel2.Controls.Add(Me.CmdUpdate)
        Me.QPanel2.Controls.Add(Me.BoxFoto)
        Me.QPanel2.Controls.Add(Me.CmdHapus)
        Me.QPanel2.Controls.Add(Me.txt_nama_user)
        Me.QPanel2.Controls.Add(Me.CmdSimpan)
        Me.QPanel2.Controls.Add(Me.txt_password)
        Me.QPanel2.Controls.Add(Me.txt_id_user)
        Me.QPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.QPanel2.Location = New System.Drawing.Point(0, 0)
        Me.QPanel2.Name = "QPanel2"
        Me.QPanel2.Size = New System.Drawing.Size(798, 145)
        Me.QPanel2.TabIndex = 82
        Me.QPanel2.Text = "QPanel2"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Check_admin)
        Me.GroupBox1.Controls.Add(Me.Check_user)
        Me.GroupBox1.Location = New System.Drawing.Point(386, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(149, 90)
        Me.GroupBox1.TabIndex = 84
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Pilih Hak Akses"
        '
        'Check_admin
        '
        Me.Check_admin.AutoSize = True
        Me.Check_admin.BackColor = System.Drawing.Color.Transparent
        Me.Check_admin.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Check_admin.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Check_admin.Location = New System.Drawing.Point(21, 23)
        Me.Check_admin.Name = "Check_admin"
        Me.Check_admin.Size = New System.Drawing.Size(111, 23)
        Me.Check_admin.TabIndex = 8
        Me.Check_admin.TabStop = True
        Me.Check_admin.Text = "Administrator"
        Me.Check_admin.UseVisualStyleBackColor = False
        '
        'Check_user
        '
        Me.Check_user.AutoSize = True
        Me.Check_user.BackColor = System.Drawing.Color.Transparent
        Me.Check_user.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Check_user.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Check_user.Location = New System.Drawing.Point(21, 52)
        Me.Check_user.Name = "Check_user"
        Me.Check_user.Size = New System.Drawing.Size(88, 23)
        Me.Check_user.TabIndex = 9
        Me.Check_user.TabStop = True
        Me.Check_user.Text = "User Only"
        Me.Check_user.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label2.Location = New System.Drawing.Point(141, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 19)
        Me.Label2.TabIndex = 83
        Me.Label2.Text = "Password"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label1.Location = New System.Drawing.Point(141, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 19)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Nama User"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label4.Location = New System.Drawing.Point(141, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 19)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "ID User"
        '
        'TabShape
        '
        Me.TabShape.ClonedBaseShapeType = Qios.DevSuite.Components.QBaseShapeType.BottomRoundRectangle10
        '
        'QPanel3
        '
        Me.QPanel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.QPanel3.Controls.Add(Me.tabel_user)
        Me.QPanel3.Controls.Add(Me.QPanel1)
        Me.QPanel3.Controls.Add(Me.QPanel2)
        Me.QPanel3.Location = New System.Drawing.Point(35, 0)
        Me.QPanel3.Name = "QPanel3"
        Me.QPanel3.Size = New System.Drawing.Size(800, 477)
        Me.QPanel3.TabIndex = 83
        Me.QPanel3.Text = "QPanel3"
        '
        'User
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(871, 477)
        Me.Controls.Add(Me.QPanel3)
        Me.Name = "User"
        Me.Text = "Manage User"
        Me.QPanel1.ResumeLayout(False)
        Me.QPanel1.PerformLayout()
        CType(Me.BoxFoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QPanel2.ResumeLayout(False)
        Me.QPanel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.QPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabel_user As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents CmdFoto As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdUpdate As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdHapus As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdSimpan As Qios.DevSuite.Components.QButton
    Friend WithEvents BoxFoto As System.Windows.Forms.PictureBox
    Friend WithEvents txt_id_user As System.Windows.Forms.TextBox
    Friend WithEvents txt_password As System.Windows.Forms.TextBox
    Friend WithEvents txt_nama_user As System.Windows.Forms.TextBox
    Friend WithEvents Check_user As System.Windows.Forms.RadioButton
    Friend WithEvents Check_admin As System.Windows.Forms.RadioButton
    Friend WithEvents TabShape As Qios.DevSuite.Components.QShape
    Friend WithEvents CmdTambah As Qios.DevSuite.Components.QButton
    Friend WithEvents QPanel1 As Qios.DevSuite.Components.QPanel
    Friend WithEvents txt_cari As System.Windows.Forms.TextBox
    Friend WithEvents lbl_cari As System.Windows.Forms.Label
    Friend WithEvents Combo_cari As System.Windows.Forms.ComboBox
    Friend WithEvents QPanel2 As Qios.DevSuite.Components.QPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents QPanel3 As Qios.DevSuite.Components.QPanel
End Class
