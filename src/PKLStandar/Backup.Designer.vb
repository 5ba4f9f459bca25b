<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Backup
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
        Me.TabBackup = New Qios.DevSuite.Components.QTabControl()
        Me.TabBackupDatabase = New Qios.DevSuite.Components.QTabPage()
        Me.CmdBackup = New Qios.DevSuite.Components.QButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdPilihFileRestore = New Qios.DevSuite.Components.QButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtRestore = New Qios.DevSuite.Components.QTextBox()
        Me.CmdFolderMySQL = New Qios.DevSuite.Components.QButton()
        Me.TxtFolderBackup = New Qios.DevSuite.Components.QTextBox()
        Me.TxtFolderDatabase = New Qios.DevSuite.Components.QTextBox()
        Me.CmdBackupFolder = New Qios.DevSuite.Components.QButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CmdRestore = New Qios.DevSuite.Components.QButton()
        Me.TabRestoreDatabase = New Qios.DevSuite.Components.QTabPage()
        Me.CmdSimpanSeting = New System.Windows.Forms.Button()
        Me.txtSetingFolderMySQL = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSetingFolderXampp = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.OptDatabaseMySQL = New System.Windows.Forms.RadioButton()
        Me.OptDatabaseXampp = New System.Windows.Forms.RadioButton()
        Me.TabShape = New Qios.DevSuite.Components.QShape()
        CType(Me.TabBackup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabBackup.SuspendLayout()
        Me.TabBackupDatabase.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabRestoreDatabase.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabBackup
        '
        Me.TabBackup.ActiveTabPage = Me.TabBackupDatabase
        Me.TabBackup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.TabBackup.Controls.Add(Me.TabBackupDatabase)
        Me.TabBackup.Controls.Add(Me.TabRestoreDatabase)
        Me.TabBackup.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabBackup.Location = New System.Drawing.Point(55, 0)
        Me.TabBackup.Name = "TabBackup"
        Me.TabBackup.PersistGuid = New System.Guid("efcf2fea-53bd-4a34-a188-6a26c6f24947")
        Me.TabBackup.Size = New System.Drawing.Size(800, 422)
        Me.TabBackup.TabIndex = 0
        Me.TabBackup.TabStripTopConfiguration.ButtonConfiguration.Appearance.Shape = Me.TabShape
        Me.TabBackup.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(False, False, False, False)
        Me.TabBackup.Text = "QTabControl1"
        '
        'TabBackupDatabase
        '
        Me.TabBackupDatabase.ButtonOrder = 0
        Me.TabBackupDatabase.Controls.Add(Me.CmdBackup)
        Me.TabBackupDatabase.Controls.Add(Me.GroupBox1)
        Me.TabBackupDatabase.Controls.Add(Me.CmdRestore)
        Me.TabBackupDatabase.Location = New System.Drawing.Point(0, 30)
        Me.TabBackupDatabase.Name = "TabBackupDatabase"
        Me.TabBackupDatabase.PersistGuid = New System.Guid("a587d83c-1cf6-4087-be4a-e25835d6c3e1")
        Me.TabBackupDatabase.Size = New System.Drawing.Size(798, 390)
        Me.TabBackupDatabase.Text = "Backup \ Restore Database"
        '
        'CmdBackup
        '
        Me.CmdBackup.Enabled = False
        Me.CmdBackup.Image = Nothing
        Me.CmdBackup.Location = New System.Drawing.Point(625, 131)
        Me.CmdBackup.Name = "CmdBackup"
        Me.CmdBackup.Size = New System.Drawing.Size(73, 35)
        Me.CmdBackup.TabIndex = 9
        Me.CmdBackup.Text = "Backup"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cmdPilihFileRestore)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtRestore)
        Me.GroupBox1.Controls.Add(Me.CmdFolderMySQL)
        Me.GroupBox1.Controls.Add(Me.TxtFolderBackup)
        Me.GroupBox1.Controls.Add(Me.TxtFolderDatabase)
        Me.GroupBox1.Controls.Add(Me.CmdBackupFolder)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(27, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(750, 109)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Backup Database"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(11, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 15)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Lokasi Restore Database"
        '
        'cmdPilihFileRestore
        '
        Me.cmdPilihFileRestore.Image = Nothing
        Me.cmdPilihFileRestore.Location = New System.Drawing.Point(645, 75)
        Me.cmdPilihFileRestore.Name = "cmdPilihFileRestore"
        Me.cmdPilihFileRestore.Size = New System.Drawing.Size(92, 23)
        Me.cmdPilihFileRestore.TabIndex = 7
        Me.cmdPilihFileRestore.Text = "Pilih Database"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(11, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Lokasi Backup Database"
        '
        'txtRestore
        '
        Me.txtRestore.Location = New System.Drawing.Point(150, 75)
        Me.txtRestore.Name = "txtRestore"
        Me.txtRestore.Size = New System.Drawing.Size(489, 21)
        Me.txtRestore.TabIndex = 9
        '
        'CmdFolderMySQL
        '
        Me.CmdFolderMySQL.Image = Nothing
        Me.CmdFolderMySQL.Location = New System.Drawing.Point(645, 22)
        Me.CmdFolderMySQL.Name = "CmdFolderMySQL"
        Me.CmdFolderMySQL.Size = New System.Drawing.Size(92, 23)
        Me.CmdFolderMySQL.TabIndex = 6
        Me.CmdFolderMySQL.Text = "Pilih Folder"
        '
        'TxtFolderBackup
        '
        Me.TxtFolderBackup.Location = New System.Drawing.Point(150, 48)
        Me.TxtFolderBackup.Name = "TxtFolderBackup"
        Me.TxtFolderBackup.Size = New System.Drawing.Size(489, 21)
        Me.TxtFolderBackup.TabIndex = 1
        '
        'TxtFolderDatabase
        '
        Me.TxtFolderDatabase.Location = New System.Drawing.Point(150, 22)
        Me.TxtFolderDatabase.Name = "TxtFolderDatabase"
        Me.TxtFolderDatabase.Size = New System.Drawing.Size(489, 21)
        Me.TxtFolderDatabase.TabIndex = 5
        '
        'CmdBackupFolder
        '
        Me.CmdBackupFolder.Image = Nothing
        Me.CmdBackupFolder.Location = New System.Drawing.Point(645, 48)
        Me.CmdBackupFolder.Name = "CmdBackupFolder"
        Me.CmdBackupFolder.Size = New System.Drawing.Size(92, 23)
        Me.CmdBackupFolder.TabIndex = 2
        Me.CmdBackupFolder.Text = "Pilih Folder"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(10, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Lokasi MySQL Database"
        '
        'CmdRestore
        '
        Me.CmdRestore.Enabled = False
        Me.CmdRestore.Image = Nothing
        Me.CmdRestore.Location = New System.Drawing.Point(704, 131)
        Me.CmdRestore.Name = "CmdRestore"
        Me.CmdRestore.Size = New System.Drawing.Size(73, 35)
        Me.CmdRestore.TabIndex = 8
        Me.CmdRestore.Text = "Restore"
        '
        'TabRestoreDatabase
        '
        Me.TabRestoreDatabase.ButtonOrder = 1
        Me.TabRestoreDatabase.Controls.Add(Me.CmdSimpanSeting)
        Me.TabRestoreDatabase.Controls.Add(Me.txtSetingFolderMySQL)
        Me.TabRestoreDatabase.Controls.Add(Me.Label5)
        Me.TabRestoreDatabase.Controls.Add(Me.txtSetingFolderXampp)
        Me.TabRestoreDatabase.Controls.Add(Me.Label4)
        Me.TabRestoreDatabase.Controls.Add(Me.GroupBox2)
        Me.TabRestoreDatabase.Location = New System.Drawing.Point(0, 30)
        Me.TabRestoreDatabase.Name = "TabRestoreDatabase"
        Me.TabRestoreDatabase.PersistGuid = New System.Guid("30a77516-c469-42b6-b801-e3c80a662952")
        Me.TabRestoreDatabase.Size = New System.Drawing.Size(808, 390)
        Me.TabRestoreDatabase.Text = "Backup \ Restore Seting"
        '
        'CmdSimpanSeting
        '
        Me.CmdSimpanSeting.Location = New System.Drawing.Point(519, 144)
        Me.CmdSimpanSeting.Name = "CmdSimpanSeting"
        Me.CmdSimpanSeting.Size = New System.Drawing.Size(75, 23)
        Me.CmdSimpanSeting.TabIndex = 5
        Me.CmdSimpanSeting.Text = "Simpan"
        Me.CmdSimpanSeting.UseVisualStyleBackColor = True
        '
        'txtSetingFolderMySQL
        '
        Me.txtSetingFolderMySQL.Location = New System.Drawing.Point(344, 115)
        Me.txtSetingFolderMySQL.Name = "txtSetingFolderMySQL"
        Me.txtSetingFolderMySQL.Size = New System.Drawing.Size(250, 23)
        Me.txtSetingFolderMySQL.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(212, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 15)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Lokasi Folder MySQL :"
        '
        'txtSetingFolderXampp
        '
        Me.txtSetingFolderXampp.Location = New System.Drawing.Point(344, 86)
        Me.txtSetingFolderXampp.Name = "txtSetingFolderXampp"
        Me.txtSetingFolderXampp.Size = New System.Drawing.Size(250, 23)
        Me.txtSetingFolderXampp.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(212, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(123, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Lokasi Folder Xampp :"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.OptDatabaseMySQL)
        Me.GroupBox2.Controls.Add(Me.OptDatabaseXampp)
        Me.GroupBox2.Location = New System.Drawing.Point(213, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(381, 56)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tipe Database"
        '
        'OptDatabaseMySQL
        '
        Me.OptDatabaseMySQL.AutoSize = True
        Me.OptDatabaseMySQL.Location = New System.Drawing.Point(197, 22)
        Me.OptDatabaseMySQL.Name = "OptDatabaseMySQL"
        Me.OptDatabaseMySQL.Size = New System.Drawing.Size(149, 19)
        Me.OptDatabaseMySQL.TabIndex = 1
        Me.OptDatabaseMySQL.TabStop = True
        Me.OptDatabaseMySQL.Text = "MySQL Server Database"
        Me.OptDatabaseMySQL.UseVisualStyleBackColor = True
        '
        'OptDatabaseXampp
        '
        Me.OptDatabaseXampp.AutoSize = True
        Me.OptDatabaseXampp.Location = New System.Drawing.Point(35, 22)
        Me.OptDatabaseXampp.Name = "OptDatabaseXampp"
        Me.OptDatabaseXampp.Size = New System.Drawing.Size(114, 19)
        Me.OptDatabaseXampp.TabIndex = 0
        Me.OptDatabaseXampp.TabStop = True
        Me.OptDatabaseXampp.Text = "Xampp Database"
        Me.OptDatabaseXampp.UseVisualStyleBackColor = True
        '
        'TabShape
        '
        Me.TabShape.ClonedBaseShapeType = CType(8, Qios.DevSuite.Components.QBaseShapeType)
        '
        'Backup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(910, 422)
        Me.Controls.Add(Me.TabBackup)
        Me.Name = "Backup"
        Me.Text = "Backup"
        CType(Me.TabBackup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabBackup.ResumeLayout(False)
        Me.TabBackupDatabase.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabRestoreDatabase.ResumeLayout(False)
        Me.TabRestoreDatabase.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabBackup As Qios.DevSuite.Components.QTabControl
    Friend WithEvents TabBackupDatabase As Qios.DevSuite.Components.QTabPage
    Friend WithEvents TabRestoreDatabase As Qios.DevSuite.Components.QTabPage
    Friend WithEvents TabShape As Qios.DevSuite.Components.QShape
    Friend WithEvents CmdBackupFolder As Qios.DevSuite.Components.QButton
    Friend WithEvents TxtFolderBackup As Qios.DevSuite.Components.QTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmdFolderMySQL As Qios.DevSuite.Components.QButton
    Friend WithEvents TxtFolderDatabase As Qios.DevSuite.Components.QTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CmdRestore As Qios.DevSuite.Components.QButton
    Friend WithEvents cmdPilihFileRestore As Qios.DevSuite.Components.QButton
    Friend WithEvents txtRestore As Qios.DevSuite.Components.QTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CmdBackup As Qios.DevSuite.Components.QButton
    Friend WithEvents txtSetingFolderMySQL As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSetingFolderXampp As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OptDatabaseMySQL As System.Windows.Forms.RadioButton
    Friend WithEvents OptDatabaseXampp As System.Windows.Forms.RadioButton
    Friend WithEvents CmdSimpanSeting As System.Windows.Forms.Button
End Class
