<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Laporan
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
        Me.ReportViewerLaporan = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.SuspendLayout()
        '
        'ReportViewerLaporan
        '
        Me.ReportViewerLaporan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewerLaporan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewerLaporan.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerLaporan.Name = "ReportViewerLaporan"
        Me.ReportViewerLaporan.Size = New System.Drawing.Size(733, 320)
        Me.ReportViewerLaporan.TabIndex = 0
        '
        'Laporan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(733, 320)
        Me.Controls.Add(Me.ReportViewerLaporan)
        Me.Name = "Laporan"
        Me.Text = "Laporan"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewerLaporan As Microsoft.Reporting.WinForms.ReportViewer
End Class
