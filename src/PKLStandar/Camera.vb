' Lets the user choose a DirectShow video input device, watch a live preview and capture one frame
' into the photo box on Pendaftaran. Devices are listed when the form loads, choosing one in the
' combo box restarts the preview on it, and closing the form stops the preview.
Imports AForge.Video.DirectShow


Public Class Camera

    Public Cam As VideoCaptureDevice = New VideoCaptureDevice
    ''' <summary>
    ''' Devices are enumerated once, when the form is created, and the combo box entries follow this
    ''' collection's order.
    ''' </summary>
    Public Kamera As FilterInfoCollection = New FilterInfoCollection(FilterCategory.VideoInputDevice)

    Private Sub Camera_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        KameraPreview.SignalToStop()
        ' Waits for the capture to finish stopping before the form goes away.
        KameraPreview.WaitForStop()
    End Sub

    Private Sub Camera_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboKamera.Items.Clear()

        If Kamera.Count > 0 Then

            For i As Integer = 0 To Kamera.Count - 1

                Dim KameraName = Kamera.Item(i).Name

                ComboKamera.Items.Add(KameraName)

            Next

            If ComboKamera.Items.Count > 0 Then

                ComboKamera.SelectedIndex = 0

            End If

        Else

            ComboKamera.Text = "Kamera tidak di temukan !"

        End If
    End Sub

    Private Sub CmdAmbil_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdAmbil.Click
        If KameraPreview.IsRunning Then
            ' A frame is grabbed only while the preview runs; otherwise the user is warned.
            Dim fotonya As Image = KameraPreview.GetCurrentVideoFrame
            Pendaftaran.BoxFoto.Image = fotonya
            Me.Close()
        Else
            MessageBox.Show("Harap Aktifkan Kamera ! ", "Peringatan !", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub CmdBatal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdBatal.Click
        Me.Close()
    End Sub

    Private Sub ComboKamera_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboKamera.SelectedItemChanged
        If ComboKamera.Text <> "" Then
            ' The selected combo index maps straight to this collection because the list was
            ' filled in the same order.
            Dim Cam As VideoCaptureDevice = New VideoCaptureDevice(Kamera.Item(ComboKamera.SelectedIndex).MonikerString)
            Cam.DesiredFrameRate = 10
            ' The camera shown before is stopped before the player takes the new one.
            KameraPreview.SignalToStop()
            KameraPreview.WaitForStop()
            KameraPreview.VideoSource = Cam
            KameraPreview.Start()
        End If
    End Sub
End Class
