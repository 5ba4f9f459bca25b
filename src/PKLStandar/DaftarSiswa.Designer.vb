<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DaftarSiswa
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabelCalonSiswa = New System.Windows.Forms.DataGridView()
        CType(Me.TabelCalonSiswa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabelCalonSiswa
        '
        Me.TabelCalonSiswa.AllowUserToAddRows = False
        Me.TabelCalonSiswa.AllowUserToDeleteRows = False
        Me.TabelCalonSiswa.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.TabelCalonSiswa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabelCalonSiswa.Location = New System.Drawing.Point(0, 0)
        Me.TabelCalonSiswa.Name = "TabelCalonSiswa"
        Me.TabelCalonSiswa.ReadOnly = True
        Me.TabelCalonSiswa.Size = New System.Drawing.Size(800, 400)
        Me.TabelCalonSiswa.TabIndex = 0
        '
        'DaftarSiswa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 400)
        Me.Controls.Add(Me.TabelCalonSiswa)
        Me.Name = "DaftarSiswa"
        Me.Text = "Calon Siswa"
        CType(Me.TabelCalonSiswa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabelCalonSiswa As System.Windows.Forms.DataGridView
End Class
