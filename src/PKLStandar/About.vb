''' <summary>
''' Scrolls the text panel up one pixel per timer tick, starting when the form loads, and moves it
''' back down once it has fully passed the top.
''' </summary>
Public Class About
    Private Sub TimerGeser_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerGeser.Tick
        If Panel_text.Location.Y <> -Panel_text.Height Then
            Panel_text.Location = New Point(Panel_text.Location.X, Panel_text.Location.Y - 1)
        Else
            ' Restarts at Y equal to the panel's own height: a 300-pixel panel reappears at Y=300.
            Panel_text.Location = New Point(Panel_text.Location.X, Panel_text.Height)
        End If
    End Sub

    Private Sub About_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TimerGeser.Start()
    End Sub
End Class
