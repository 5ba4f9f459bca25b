' Stand-in for the AForge.NET camera classes (AForge.Video, AForge.Video.DirectShow,
' AForge.Controls). A camera is a device and is not rebuilt: FilterInfoCollection lists one
' stand-in camera, whose VideoCaptureDevice produces plain generated frames on its own thread, and
' VideoSourcePlayer shows them and hands out the current frame. Only the members Camera.vb and its
' designer use.
Imports System.Threading

Namespace AForge.Video

    Public Class NewFrameEventArgs
        Inherits EventArgs

        Public ReadOnly Property Frame As Bitmap

        Public Sub New(ByVal frame As Bitmap)
            Me.Frame = frame
        End Sub
    End Class

    Public Delegate Sub NewFrameEventHandler(ByVal sender As Object, ByVal e As NewFrameEventArgs)

    Public Interface IVideoSource
        Event NewFrame As NewFrameEventHandler
        ReadOnly Property IsRunning As Boolean
        Sub Start()
        Sub SignalToStop()
        Sub WaitForStop()
    End Interface
End Namespace

Namespace AForge.Video.DirectShow

    Public Class FilterCategory
        ''' <summary>DirectShow's category of video input devices.</summary>
        Public Shared ReadOnly VideoInputDevice As New Guid("860BB310-5D01-11d0-BD3B-00A0C911CE86")
    End Class

    Public Class FilterInfo
        Public ReadOnly Property Name As String
        Public ReadOnly Property MonikerString As String

        Public Sub New(ByVal name As String, ByVal monikerString As String)
            Me.Name = name
            Me.MonikerString = monikerString
        End Sub
    End Class

    ''' <summary>The devices of a category: for video input, the one stand-in camera.</summary>
    Public Class FilterInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of FilterInfo)

        Public Sub New(ByVal category As Guid)
            If category = FilterCategory.VideoInputDevice Then
                Add(New FilterInfo("Kamera Pengganti", VideoCaptureDevice.StandInMoniker))
            End If
        End Sub
    End Class

    ''' <summary>The stand-in camera: while running it makes DesiredFrameRate frames a second.</summary>
    Public Class VideoCaptureDevice
        Implements AForge.Video.IVideoSource

        Friend Const StandInMoniker As String = "@device:stand-in-camera"
        Private worker As Thread
        Private stopEvent As ManualResetEvent

        Private ReadOnly Source As String
        Public Property DesiredFrameRate As Integer = 10

        Public Event NewFrame As AForge.Video.NewFrameEventHandler Implements AForge.Video.IVideoSource.NewFrame

        Public Sub New()
        End Sub

        Public Sub New(ByVal deviceMoniker As String)
            Source = deviceMoniker
        End Sub

        Public ReadOnly Property IsRunning As Boolean Implements AForge.Video.IVideoSource.IsRunning
            Get
                Return worker IsNot Nothing AndAlso worker.IsAlive
            End Get
        End Property

        Public Sub Start() Implements AForge.Video.IVideoSource.Start
            If IsRunning Then Return
            If Source <> StandInMoniker Then Throw New ArgumentException("Kamera tidak ada: " & Source)
            stopEvent = New ManualResetEvent(False)
            worker = New Thread(AddressOf Capture) With {.IsBackground = True}
            worker.Start()
        End Sub

        Public Sub SignalToStop() Implements AForge.Video.IVideoSource.SignalToStop
            If stopEvent IsNot Nothing Then stopEvent.Set()
        End Sub

        Public Sub WaitForStop() Implements AForge.Video.IVideoSource.WaitForStop
            If worker IsNot Nothing Then worker.Join()
            worker = Nothing
        End Sub

        ''' <summary>
        ''' Generates 320 by 240 pictures on a background thread at a fixed interval taken from
        ''' DesiredFrameRate, instead of reading frames from a DirectShow device as the AForge.NET
        ''' class does.
        ''' </summary>
        Private Sub Capture()
            Dim frameNumber As Integer = 0
            Dim interval As Integer = 1000 \ Math.Max(1, DesiredFrameRate)
            Do
                Using frame As New Bitmap(320, 240)
                    DrawFrame(frame, frameNumber)
                    RaiseEvent NewFrame(Me, New AForge.Video.NewFrameEventArgs(frame))
                End Using
                frameNumber += 1
            Loop Until stopEvent.WaitOne(interval)
        End Sub

        ''' <summary>A plain picture that moves: a colour that shifts and a bar that sweeps across.</summary>
        Private Shared Sub DrawFrame(ByVal frame As Bitmap, ByVal frameNumber As Integer)
            Using g As Graphics = Graphics.FromImage(frame)
                Dim shade As Integer = 100 + (frameNumber * 5) Mod 120
                g.Clear(Color.FromArgb(shade, 140, 220 - shade \ 2))
                Dim x As Integer = (frameNumber * 8) Mod frame.Width
                g.FillRectangle(Brushes.White, x, 0, 24, frame.Height)
                g.DrawString(DateTime.Now.ToString("HH:mm:ss.f"), SystemFonts.DefaultFont, Brushes.Black, 8, 8)
            End Using
        End Sub
    End Class
End Namespace

Namespace AForge.Controls

    ''' <summary>Shows the frames of its video source.</summary>
    Public Class VideoSourcePlayer
        Inherits Control

        Private source As AForge.Video.IVideoSource
        Private currentFrame As Bitmap
        Private ReadOnly frameLock As New Object

        Public Property BorderColor As Color = Color.Black

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public Property VideoSource As AForge.Video.IVideoSource
            Get
                Return source
            End Get
            Set(ByVal value As AForge.Video.IVideoSource)
                If source IsNot Nothing Then
                    source.SignalToStop()
                    source.WaitForStop()
                    RemoveHandler source.NewFrame, AddressOf OnNewFrame
                End If
                source = value
                If source IsNot Nothing Then AddHandler source.NewFrame, AddressOf OnNewFrame
            End Set
        End Property

        Public ReadOnly Property IsRunning As Boolean
            Get
                Return source IsNot Nothing AndAlso source.IsRunning
            End Get
        End Property

        Public Sub Start()
            If source IsNot Nothing Then source.Start()
        End Sub

        Public Sub SignalToStop()
            If source IsNot Nothing Then source.SignalToStop()
        End Sub

        Public Sub WaitForStop()
            If source IsNot Nothing Then source.WaitForStop()
        End Sub

        Public Function GetCurrentVideoFrame() As Bitmap
            SyncLock frameLock
                Return If(currentFrame Is Nothing, Nothing, DirectCast(currentFrame.Clone(), Bitmap))
            End SyncLock
        End Function

        Private Sub OnNewFrame(ByVal sender As Object, ByVal e As AForge.Video.NewFrameEventArgs)
            SyncLock frameLock
                If currentFrame IsNot Nothing Then currentFrame.Dispose()
                currentFrame = DirectCast(e.Frame.Clone(), Bitmap)
            End SyncLock
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            SyncLock frameLock
                If currentFrame IsNot Nothing Then e.Graphics.DrawImage(currentFrame, ClientRectangle)
            End SyncLock
            Using pen As New Pen(BorderColor)
                e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
            End Using
            MyBase.OnPaint(e)
        End Sub
    End Class
End Namespace
