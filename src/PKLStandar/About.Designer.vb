<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
        Me.PanelBackgroud = New Qios.DevSuite.Components.QPanel()
        Me.Panel_text = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TimerGeser = New System.Windows.Forms.Timer(Me.components)
        Me.PanelAbout = New System.Windows.Forms.Panel()
        Me.PanelBackgroud.SuspendLayout()
        Me.Panel_text.SuspendLayout()
        Me.PanelAbout.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelBackgroud
        '
        Me.PanelBackgroud.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.PanelBackgroud.Controls.Add(Me.PanelAbout)
        Me.PanelBackgroud.Location = New System.Drawing.Point(33, 0)
        Me.PanelBackgroud.Name = "PanelBackgroud"
        Me.PanelBackgroud.Size = New System.Drawing.Size(800, 337)
        Me.PanelBackgroud.TabIndex = 0
        Me.PanelBackgroud.Text = "QPanel1"
        '
        'Panel_text
        '
        Me.Panel_text.BackColor = System.Drawing.Color.White
        Me.Panel_text.Controls.Add(Me.Label8)
        Me.Panel_text.Controls.Add(Me.Label9)
        Me.Panel_text.Controls.Add(Me.Label6)
        Me.Panel_text.Controls.Add(Me.Label7)
        Me.Panel_text.Controls.Add(Me.Label4)
        Me.Panel_text.Controls.Add(Me.Label5)
        Me.Panel_text.Controls.Add(Me.Label3)
        Me.Panel_text.Controls.Add(Me.Label2)
        Me.Panel_text.Controls.Add(Me.Label1)
        Me.Panel_text.Location = New System.Drawing.Point(195, -16)
        Me.Panel_text.Name = "Panel_text"
        Me.Panel_text.Size = New System.Drawing.Size(410, 277)
        Me.Panel_text.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.Label8.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label8.Location = New System.Drawing.Point(240, 175)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(167, 24)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "proyek.example"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.Label9.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label9.Location = New System.Drawing.Point(3, 175)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(178, 24)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Website ................. :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.Label6.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label6.Location = New System.Drawing.Point(246, 220)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(161, 24)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Nusantara 2011"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.Label7.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label7.Location = New System.Drawing.Point(3, 220)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(175, 24)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "Universitas ............ :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.Label4.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label4.Location = New System.Drawing.Point(329, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 26)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "1.0.0.0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.Label5.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label5.Location = New System.Drawing.Point(3, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(178, 24)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Versi  ..................... :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.Label3.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label3.Location = New System.Drawing.Point(294, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 24)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Andi Pratama"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.Label2.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label2.Location = New System.Drawing.Point(3, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 24)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Di Buat Oleh .......... :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.Label1.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label1.Location = New System.Drawing.Point(75, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(241, 31)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Informasi Software"
        '
        'TimerGeser
        '
        Me.TimerGeser.Interval = 15
        '
        'PanelAbout
        '
        Me.PanelAbout.BackColor = System.Drawing.Color.White
        Me.PanelAbout.Controls.Add(Me.Panel_text)
        Me.PanelAbout.Location = New System.Drawing.Point(-1, 53)
        Me.PanelAbout.Name = "PanelAbout"
        Me.PanelAbout.Size = New System.Drawing.Size(800, 244)
        Me.PanelAbout.TabIndex = 2
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(866, 337)
        Me.Controls.Add(Me.PanelBackgroud)
        Me.DoubleBuffered = True
        Me.Name = "About"
        Me.Text = "About"
        Me.PanelBackgroud.ResumeLayout(False)
        Me.Panel_text.ResumeLayout(False)
        Me.Panel_text.PerformLayout()
        Me.PanelAbout.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelBackgroud As Qios.DevSuite.Components.QPanel
    Friend WithEvents Panel_text As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TimerGeser As System.Windows.Forms.Timer
    Friend WithEvents PanelAbout As System.Windows.Forms.Panel
End Class
