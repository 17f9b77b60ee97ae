Public Class FrmMain
    Private Sub btnScanners_Click(sender As Object, e As EventArgs) Handles btnScanners.Click
        Dim frm As New FrmScanners
        frm.Show()
    End Sub

    Private Sub btnConfig_Click(sender As Object, e As EventArgs) Handles btnConfig.Click
        Using frm As New FrmConfig
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btnProxy_Click(sender As Object, e As EventArgs) Handles btnProxy.Click
        Using frm As New FrmProxy
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btnCreditos_Click(sender As Object, e As EventArgs) Handles btnCreditos.Click
        Using frm As New FrmCreditos
            frm.ShowDialog(Me)
        End Using
    End Sub
End Class
