''' <summary>
''' Runs full scans against the local ScanServer process. Each test writes a temporary file, passes
''' it to FrmMain.EnviarArquivo, waits until btnScan is enabled again and reads the newest
''' PsCAN_Scans entry. The constructor starts the server when needed and clears the scan history and
''' the engine choice; Dispose clears both again. The sharing tests then open FrmCompartilhar from
''' the history menu and wait for it to download the scan's BB-code or image from the server.
''' </summary>
Public Class ScanTests
    Implements IDisposable

    Private Const EICAR As String = "X5O!P%@AP[4\PZX54(P^)7CC)7}$EICAR-STANDARD-ANTIVIRUS-TEST-FILE!$H+H*"

    Public Sub New()
        IniciarServidor()
        PsCAN_Scans.Clear()
        AntPermitidos.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharTodos()
        PsCAN_Scans.Clear()
        AntPermitidos.Clear()
    End Sub

    ' Sends the file from the main window as its scan button does after the file dialog.
    Private Function Escanear(Nome As String, Conteudo As String) As PSListViewItem
        ' The file keeps the given name, so the server reports that name back from the upload.
        Dim Arquivo As String = IO.Path.Combine(IO.Path.GetTempPath(), Nome)
        IO.File.WriteAllText(Arquivo, Conteudo)
        Dim frm As New FrmMain
        frm.Show()
        frm.EnviarArquivo(Arquivo)
        ' Every character of the content is ASCII, so Conteudo.Length equals the file's size in
        ' bytes.
        Assert.Equal(Nome & " (" & FileSize(Conteudo.Length) & ")", frm.lblArquivo.Text)
        Esperar(Function() frm.btnScan.Enabled)
        ' When the upload failed, nothing was added, and LastOrDefault returns Nothing.
        Return PsCAN_Scans.LastOrDefault()
    End Function

    <Fact>
    Public Sub Scan_ArquivoLimpoEntraNoHistoricoEMostraForm1()
        Dim Item As PSListViewItem = Escanear("limpo.txt", "hello")
        ' No engine is chosen, so the empty query makes the server use all 35 of its engines.
        Assert.Equal({"limpo.txt", "0/35"}, {Item.Text, Item.SubItems(1).Text})
        Assert.Equal("Clean", Item.ScanInfo.Status)
        Assert.Equal("5d41402abc4b2a76b9719d911017c592", Item.ScanInfo.MD5)
        Assert.Equal(35, Item.Result.Count)
        Assert.All(Item.Result, Sub(R) Assert.Equal("Clean", R.Resultado))
        Assert.NotNull(Aberto(Of Form1)())
    End Sub

    <Fact>
    Public Sub Scan_EICARComMotoresEscolhidosNoFrmConfig()
        Using frm As New FrmConfig
            frm.Show()
            frm.LVAntVirus.Items("Avast").Checked = True
            frm.LVAntVirus.Items("Norton").Checked = True
            ' Saving puts the two engines into AntPermitidos, which EnviarArquivo sends in the
            ' query, so the result is counted out of 2.
            frm.btnSalvar.PerformClick()
        End Using
        Dim Item As PSListViewItem = Escanear("eicar.com", EICAR)
        Assert.Equal({"Infected", "2/2"}, {Item.ScanInfo.Status, Item.ScanInfo.Resultado})
        Assert.Equal({"Avast", "Norton"}, Item.Result.Select(Function(R) R.Nome))
        Assert.All(Item.Result, Sub(R) Assert.Equal("EICAR-Test-File", R.Resultado))
    End Sub

    <Fact>
    Public Sub Scan_SemServicoMostraNotificacaoENaoMudaOHistorico()
        ' Stopping the server makes the upload fail with a connection error. The next test's
        ' IniciarServidor starts a new process.
        PararServidor()
        Assert.Null(Escanear("falha.txt", "x"))
        Assert.NotEmpty(Aberto(Of FrmNotification)().lblMensagem.Text)
        Assert.Null(Aberto(Of Form1)())
    End Sub

    Private Function Compartilhar(Menu As Func(Of FrmScanners, ToolStripMenuItem)) As FrmCompartilhar
        Escanear("limpo.txt", "hello")
        Dim Historico As New FrmScanners
        Historico.Show()
        Historico.LVArquivos.Items(0).Selected = True
        Menu(Historico).PerformClick()
        Return Aberto(Of FrmCompartilhar)()
    End Function

    <Fact>
    Public Sub Compartilhar_BBCodeDoServicoCopiado()
        Dim frm As FrmCompartilhar = Compartilhar(Function(H) H.CTXForumBBCode)
        ' Copy before the download completes, with the box still empty, does nothing.
        frm.btnCopiarBBCode.PerformClick()
        Esperar(Function() frm.lblStatusBBCode.Text = "OK")
        ' Nome drops the extension, so "limpo.txt" becomes "limpo".
        Assert.Equal("limpo", frm.Nome)
        Assert.Contains(vbNewLine & "MD5: 5d41402abc4b2a76b9719d911017c592" & vbNewLine, frm.txtBBCode.Text)
        ' The server joins lines with "<br>", and the form must show them as real line breaks.
        Assert.DoesNotContain("<br>", frm.txtBBCode.Text)
        frm.btnCopiarBBCode.PerformClick()
        Assert.Equal(frm.txtBBCode.Text, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub Compartilhar_ImagemNaAbaImageCopiadaComoPng()
        Dim frm As FrmCompartilhar = Compartilhar(Function(H) H.CTXImageResult)
        ' CTXImageResult opens the form straight on the Image tab.
        Assert.Same(frm.TBImage, frm.TBInfo.SelectedTab)
        Esperar(Function() frm.lblStatusImage.Text = "OK")
        Assert.False(frm.PCarregandoImage.Visible)
        frm.btnCopiarImage.PerformClick()
        ' The image is copied as a file in the drop list. Its size is compared with the shown
        ' image, and the file is then deleted.
        Dim Copia As String = Clipboard.GetFileDropList()(0)
        Assert.Equal(frm.PImage.Image.Size, Image.FromFile(Copia).Size)
        IO.File.Delete(Copia)
    End Sub
End Class
