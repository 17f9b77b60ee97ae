Public Class FrmNotification
    Private Sub FrmNotification_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Bottom right corner of the working area, above the task bar.
        Dim Area As Rectangle = Screen.PrimaryScreen.WorkingArea
        Me.Location = New Point(Area.Right - Me.Width, Area.Bottom - Me.Height)
    End Sub

    Private Sub TMFechar_Tick(sender As Object, e As EventArgs) Handles TMFechar.Tick
        TMFechar.Stop()
        Me.Close()
    End Sub
End Class
