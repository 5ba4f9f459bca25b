<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Camera
    Inherits Qios.DevSuite.Components.Ribbon.QRibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboKamera = New Qios.DevSuite.Components.QComboBox()
        Me.CmdAmbil = New Qios.DevSuite.Components.QButton()
        Me.KameraPreview = New AForge.Controls.VideoSourcePlayer()
        Me.CmdBatal = New Qios.DevSuite.Components.QButton()
        Me.SuspendLayout()
        '
        'ComboKamera
        '
        Me.ComboKamera.Location = New System.Drawing.Point(12, 12)
        Me.ComboKamera.Name = "ComboKamera"
        Me.ComboKamera.Size = New System.Drawing.Size(265, 19)
        Me.ComboKamera.TabIndex = 0
        '
        'CmdAmbil
        '
        Me.CmdAmbil.Image = Nothing
        Me.CmdAmbil.Location = New System.Drawing.Point(212, 225)
        Me.CmdAmbil.Name = "CmdAmbil"
        Me.CmdAmbil.Size = New System.Drawing.Size(65, 19)
        Me.CmdAmbil.TabIndex = 1
        Me.CmdAmbil.Text = "Ambil"
        '
        'KameraPreview
        '
        Me.KameraPreview.BackColor = System.Drawing.Color.White
        Me.KameraPreview.BorderColor = System.Drawing.Color.LightSkyBlue
        Me.KameraPreview.Location = New System.Drawing.Point(12, 39)
        Me.KameraPreview.Name = "KameraPreview"
        Me.KameraPreview.Size = New System.Drawing.Size(265, 180)
        Me.KameraPreview.TabIndex = 2
        Me.KameraPreview.Text = "VideoSourcePlayer1"
        Me.KameraPreview.VideoSource = Nothing
        '
        'CmdBatal
        '
        Me.CmdBatal.Image = Nothing
        Me.CmdBatal.Location = New System.Drawing.Point(141, 225)
        Me.CmdBatal.Name = "CmdBatal"
        Me.CmdBatal.Size = New System.Drawing.Size(65, 19)
        Me.CmdBatal.TabIndex = 3
        Me.CmdBatal.Text = "Batal"
        '
        'Camera
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(289, 248)
        Me.Controls.Add(Me.CmdBatal)
        Me.Controls.Add(Me.KameraPreview)
        Me.Controls.Add(Me.CmdAmbil)
        Me.Controls.Add(Me.ComboKamera)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Camera"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QRibbonForm1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComboKamera As Qios.DevSuite.Components.QComboBox
    Friend WithEvents CmdAmbil As Qios.DevSuite.Components.QButton
    Friend WithEvents KameraPreview As AForge.Controls.VideoSourcePlayer
    Friend WithEvents CmdBatal As Qios.DevSuite.Components.QButton
End Class
