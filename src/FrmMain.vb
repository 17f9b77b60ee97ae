Imports System.Net
Imports System.Text
Imports Newtonsoft.Json

Public Class FrmMain
    ''' <summary>
    ''' Only a confirmed choice in the dialog starts an upload; cancelling leaves the label and the
    ''' button as they were.
    ''' </summary>
    Private Sub btnScan_Click(sender As Object, e As EventArgs) Handles btnScan.Click
        Dim objOpen As New OpenFileDialog
        objOpen.Title = "SELECT A FILE TO SCAN"
        If objOpen.ShowDialog() = DialogResult.OK Then
            EnviarArquivo(objOpen.FileName)
        End If
    End Sub

    ' Envia o Arquivo para o Scan !
    Public Sub EnviarArquivo(ByVal Arquivo As String)
        ' The size goes through FileSize. For example, a 1536-byte file is labelled "name (1.5
        ' KB)". The tests compare this text right after the call, before the upload ends.
        lblArquivo.Text = IO.Path.GetFileName(Arquivo) & " (" & FileSize(New IO.FileInfo(Arquivo).Length) & ")"
        ' The button stays disabled until CONCLUIDO_SCAN runs, on success or on error. The tests
        ' wait for it to be enabled again as their sign that the scan has finished.
        btnScan.Enabled = False
        ' The chosen engines go comma-joined; an empty list asks the service for all of them.
        Dim Endereco As String = ConfigurationManager.AppSettings("ServidorScan") & "/scan?engines=" & Uri.EscapeDataString(String.Join(",", AntPermitidos))
        Using cliente As New WebClient
            AddHandler cliente.UploadFileCompleted, AddressOf CONCLUIDO_SCAN
            ' The returned task is not awaited. The result, or the failure, arrives only through
            ' UploadFileCompleted. Its handler touches controls, so the call must be made on the
            ' UI thread, whose synchronization context the completion is posted back to.
            cliente.UploadFileTaskAsync(New Uri(Endereco), Arquivo)
        End Using
    End Sub

    Private Sub CONCLUIDO_SCAN(ByVal sender As Object, ByVal e As System.Net.UploadFileCompletedEventArgs)
        ' Re-enabling comes first so that both the error path and the success path release the
        ' button.
        btnScan.Enabled = True
        ' Resultado com Erro !
        If e.Error IsNot Nothing Then
            ' On a failed upload only a notification appears: nothing is added to PsCAN_Scans and
            ' Form1 is not shown.
            PSPublic.ShowNotification(e.Error.Message)
            Exit Sub
        End If

        ' Resultado Concluido !
        Dim Scan As JsScan = JsonConvert.DeserializeObject(Of JsScan)(Encoding.UTF8.GetString(e.Result))
        Dim Item As New PSListViewItem
        Item.Text = Scan.Nome
        ' The subitems keep the column order name, result, date/time that the history window
        ' shows.
        Item.SubItems.Add(Scan.Resultado)
        Item.SubItems.Add(Scan.DataHora)
        Item.ScanInfo.BBCode = Scan.BBCode
        Item.ScanInfo.Image = Scan.Image
        Item.ScanInfo.Nome = Scan.Nome
        Item.ScanInfo.Tamanho = Scan.Tamanho
        Item.ScanInfo.MD5 = Scan.MD5
        Item.ScanInfo.SHA1 = Scan.SHA1
        Item.ScanInfo.Resultado = Scan.Resultado
        Item.ScanInfo.DataHora = Scan.DataHora
        Item.ScanInfo.URL = Scan.URL
        Item.ScanInfo.Status = Scan.Status
        Item.Result = New List(Of PSListViewItem.AntResult)
        For Each Info As JsInfo In Scan.Result
            ' Each engine's detection string becomes that engine's Resultado, for example "Clean"
            ' or "EICAR-Test-File".
            Item.Result.Add(New PSListViewItem.AntResult With {.Nome = Info.Nome, .Resultado = Info.Detected})
        Next
        ' The item goes into the shared PsCAN_Scans list, which the history window lists.
        PsCAN_Scans.Add(Item)

        ' A new Form1 is opened after every successful scan.
        Dim frm As New Form1
        frm.Show()
    End Sub

    Private Sub btnScanners_Click(sender As Object, e As EventArgs) Handles btnScanners.Click
        ' The default instance: a second history window would try to hold the same items.
        FrmScanners.Show()
    End Sub

    Private Sub btnConfig_Click(sender As Object, e As EventArgs) Handles btnConfig.Click
        ' Each of these dialogs is modal, owned by the main window, and disposed when it closes.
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
