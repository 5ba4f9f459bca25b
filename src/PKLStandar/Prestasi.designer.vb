<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Prestasi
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
        Me.QPanel1 = New Qios.DevSuite.Components.QPanel()
        Me.QPanel2 = New Qios.DevSuite.Components.QPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboCari = New Qios.DevSuite.Components.QComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCari = New Qios.DevSuite.Components.QTextBox()
        Me.TabelPrestasi = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuCetak = New Qios.DevSuite.Components.QContextMenu(Me.components)
        Me.CmdCetak = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QPanel1.SuspendLayout()
        Me.QPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'QPanel1
        '
        Me.QPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.QPanel1.Controls.Add(Me.QPanel2)
        Me.QPanel1.Controls.Add(Me.TabelPrestasi)
        Me.QPanel1.Location = New System.Drawing.Point(28, 0)
        Me.QPanel1.Name = "QPanel1"
        Me.QPanel1.Size = New System.Drawing.Size(800, 442)
        Me.QPanel1.TabIndex = 0
        Me.QPanel1.Text = "QPanel1"
        '
        'QPanel2
        '
        Me.QPanel2.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Solid
        Me.QPanel2.Appearance.ShowBorders = False
        Me.QPanel2.Controls.Add(Me.Label2)
        Me.QPanel2.Controls.Add(Me.ComboCari)
        Me.QPanel2.Controls.Add(Me.Label1)
        Me.QPanel2.Controls.Add(Me.TxtCari)
        Me.QPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.QPanel2.Location = New System.Drawing.Point(0, 0)
        Me.QPanel2.Name = "QPanel2"
        Me.QPanel2.Size = New System.Drawing.Size(798, 50)
        Me.QPanel2.TabIndex = 1
        Me.QPanel2.Text = "QPanel2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.Label2.Location = New System.Drawing.Point(5, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(201, 25)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Daftar Siswa Berprestasi"
        '
        'ComboCari
        '
        Me.ComboCari.Items.AddRange(New Object() {"Kode Daftar", "Nama", "Alamat"})
        Me.ComboCari.Location = New System.Drawing.Point(469, 15)
        Me.ComboCari.Name = "ComboCari"
        Me.ComboCari.SelectedIndex = 0
        Me.ComboCari.SelectedItem = "Kode Daftar"
        Me.ComboCari.Size = New System.Drawing.Size(139, 21)
        Me.ComboCari.TabIndex = 2
        Me.ComboCari.Text = "Kode Daftar"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(368, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Cari berdasarkan"
        '
        'TxtCari
        '
        Me.TxtCari.Location = New System.Drawing.Point(614, 15)
        Me.TxtCari.Name = "TxtCari"
        Me.TxtCari.Size = New System.Drawing.Size(176, 21)
        Me.TxtCari.TabIndex = 0
        '
        'TabelPrestasi
        '
        Me.TabelPrestasi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabelPrestasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TabelPrestasi.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.TabelPrestasi.FullRowSelect = True
        Me.TabelPrestasi.GridLines = True
        Me.TabelPrestasi.Location = New System.Drawing.Point(10, 81)
        Me.TabelPrestasi.MultiSelect = False
        Me.TabelPrestasi.Name = "TabelPrestasi"
        Me.TabelPrestasi.Size = New System.Drawing.Size(780, 348)
        Me.TabelPrestasi.TabIndex = 0
        Me.TabelPrestasi.UseCompatibleStateImageBehavior = False
        Me.TabelPrestasi.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Kode Daftar"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Nama"
        Me.ColumnHeader2.Width = 103
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Jurusan"
        Me.ColumnHeader3.Width = 129
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Jenis Kelamin"
        Me.ColumnHeader4.Width = 100
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Asal SMP"
        Me.ColumnHeader5.Width = 228
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Alamat"
        Me.ColumnHeader6.Width = 117
        '
        'ContextMenuCetak
        '
        Me.ContextMenuCetak.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.CmdCetak})
        '
        'ContextMenuCetak Listeners
        '
        Me.ContextMenuCetak.AddListener(Me.TabelPrestasi)
        '
        'CmdCetak
        '
        Me.CmdCetak.Title = "Cetak"
        '
        'Prestasi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(856, 442)
        Me.Controls.Add(Me.QPanel1)
        Me.Name = "Prestasi"
        Me.Text = "Siswa Berprestasi"
        Me.QPanel1.ResumeLayout(False)
        Me.QPanel2.ResumeLayout(False)
        Me.QPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents QPanel1 As Qios.DevSuite.Components.QPanel
    Friend WithEvents QPanel2 As Qios.DevSuite.Components.QPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboCari As Qios.DevSuite.Components.QComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtCari As Qios.DevSuite.Components.QTextBox
    Friend WithEvents TabelPrestasi As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ContextMenuCetak As Qios.DevSuite.Components.QContextMenu
    Friend WithEvents CmdCetak As Qios.DevSuite.Components.QMenuItem
End Class
