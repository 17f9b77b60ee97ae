''' <summary>
''' Plays a bundled sound in the background when the form loads, and Button1 closes the form.
''' </summary>
Public Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        My.Computer.Audio.Play(My.Resources.Track30, AudioPlayMode.Background)
    End Sub
End Class
