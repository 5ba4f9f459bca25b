Imports PKL_Standar

Public Class CameraTests

    Public Sub New()
        Db.Reset()
        Db.Execute("INSERT INTO jurusan VALUES ('JRS-0001', 'IPA')")
        ' No applicant is registered in setup, so the only student saved is the one filled in by
        ' the test.
        LoginTests.Login("ADMIN", "ADMIN")
    End Sub

    <Fact>
    Public Sub PhotoTakenWithTheCameraIsSavedWithTheStudent()
        Dim f = PendaftaranTests.Open()
        Dim Listed As String = Nothing
        ' The step returns False until the Camera form is visible and its preview has produced a
        ' frame. Only then does it record the selected camera's name and click CmdAmbil.
        Ui.Steps.Add(Function()
                         Dim Kamera = Ui.Forms.Camera
                         If Not Kamera.Visible OrElse Kamera.KameraPreview.GetCurrentVideoFrame() Is Nothing Then Return False
                         Listed = Kamera.ComboKamera.Text
                         Kamera.CmdAmbil.PerformClick()
                         Return True
                     End Function)
        Ui.Run(Sub()
                   PendaftaranTests.FillNew(f, "1001", "Ani")
                   ' The image is cleared, so the size check below can only pass on a picture that
                   ' came from the camera.
                   f.BoxFoto.Image = Nothing
                   f.TabMenu.ActiveTabPage = f.TabDataSiswa
                   f.CmdKamera.PerformClick()
                   ' 320 by 240 is the frame size expected from the camera, and the preview must
                   ' have stopped once the picture is taken.
                   Assert.Equal(New Size(320, 240), f.BoxFoto.Image.Size)
                   Assert.False(Ui.Forms.Camera.KameraPreview.IsRunning)
                   f.CmdSimpan.PerformClick()
               End Sub)
        ' Listed is set only inside the step, so an empty value means the step never ran or no
        ' camera name was selected.
        Assert.False(String.IsNullOrEmpty(Listed))
        ' The gambar column is read back as a byte array. Decoding it with Image.FromStream shows
        ' that the stored picture kept its 320 by 240 size.
        Dim Saved = CType(Db.Scalar("SELECT gambar FROM siswa"), Byte())
        Assert.Equal(New Size(320, 240), Image.FromStream(New IO.MemoryStream(Saved)).Size)
    End Sub

    <Fact>
    Public Sub AmbilWithoutARunningCameraWarns()
        Ui.Steps.Add(Function()
                         Dim Kamera = Ui.Forms.Camera
                         If Not Kamera.Visible Then Return False
                         ' The preview is stopped and the step waits for it to end, so CmdAmbil
                         ' runs with no camera active.
                         Kamera.KameraPreview.SignalToStop()
                         Kamera.KameraPreview.WaitForStop()
                         ' The warning is modal: the clicks run after this step, where it can be answered.
                         Kamera.BeginInvoke(Sub()
                                                Kamera.CmdAmbil.PerformClick()
                                                Kamera.CmdBatal.PerformClick()
                                            End Sub)
                         Return True
                     End Function)
        Dim f = PendaftaranTests.Open()
        Ui.Run(Sub()
                   f.CmdTambah.PerformClick()
                   f.CmdKamera.PerformClick()
                   Assert.Null(f.BoxFoto.Image)
               End Sub)
        ' Exactly one warning is expected, trailing space included, and BoxFoto stays empty.
        Assert.Equal({"Peringatan !: Harap Aktifkan Kamera ! "}, Ui.Shown)
    End Sub
End Class
