Imports System.Net

Public Class ProxyTests
    Implements IDisposable

    Public Sub New()
        ' Every test builds its own instance, so the shared scan server is up before any download
        ' starts.
        IniciarServidor()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharTodos()
        ' The default proxy is reset so that a proxy set by one test cannot route the requests of
        ' the next.
        WebRequest.DefaultWebProxy = Nothing
    End Sub

    Private Function Baixar(Pais As String, Protocolo As String) As FrmProxy
        Dim frm As New FrmProxy
        frm.Show()
        ' Tab 1 holds the free proxy list.
        frm.PsTabControl1.SelectedIndex = 1
        frm.CBPais.SelectedItem = Pais
        frm.CBProtocolo.SelectedItem = Protocolo
        frm.btnBaixar.PerformClick()
        ' GBackground is disabled while the list downloads; being enabled again marks the end of
        ' the download.
        Esperar(Function() frm.GBackground.Enabled)
        Return frm
    End Function

    Private Function Enderecos(frm As FrmProxy) As String()
        Return frm.LVProxy.Items.Cast(Of ListViewItem)().Select(Function(I) I.Text).ToArray()
    End Function

    <Fact>
    Public Sub ListaLivre_TodosTrazEnderecoPaisProtocoloEBandeira()
        Dim frm As FrmProxy = Baixar("Todos", "Todos")
        Dim Linhas = frm.LVProxy.Items.Cast(Of ListViewItem)().Select(Function(I) I.Text & "|" & I.SubItems(1).Text & "|" & I.SubItems(2).Text & "|" & I.ImageIndex)
        ' The last field is the flag's index in the form's image list; the two United States rows
        ' share index 49.
        Assert.Equal({"203.0.113.10:8080|Brazil|HTTP|5", "203.0.113.11:3128|United States|HTTPS|49",
                      "203.0.113.12:80|United States|HTTP|49", "203.0.113.13:8888|Korea, Republic of|HTTPS|57"}, Linhas)
    End Sub

    <Fact>
    Public Sub ListaLivre_FiltrosDePaisEProtocolo()
        Assert.Equal({"203.0.113.11:3128"}, Enderecos(Baixar("United States", "HTTPS")))
        Assert.Equal({"203.0.113.11:3128", "203.0.113.12:80"}, Enderecos(Baixar("United States", "Todos")))
        Assert.Equal({"203.0.113.10:8080", "203.0.113.12:80"}, Enderecos(Baixar("Todos", "HTTP")))
    End Sub

    <Fact>
    Public Sub ListaLivre_DuploCliquePreencheOManual()
        Dim frm As FrmProxy = Baixar("Todos", "Todos")
        frm.LVProxy.Items(1).Selected = True
        GetType(ListView).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.LVProxy, {EventArgs.Empty})
        Assert.True(frm.CKManual.Checked)
        Assert.Equal({"HTTPS", "203.0.113.11", "3128"}, {frm.CBTipodeProxy.Text, frm.txtServidor.Text, frm.txtPorta.Text})
    End Sub

    Private Function Fechar(frm As FrmProxy) As FrmProxy
        frm.Show()
        ' Showing and then closing the form triggers the save on close. The new form that is
        ' returned checks the restore on open.
        frm.Close()
        Return New FrmProxy
    End Function

    ' Each mode is written when the form closes, restored when it opens again and becomes the
    ' default proxy of the program's requests.
    <Fact>
    Public Sub Proxy_ModosGravadosRestauradosEUsados()
        Dim frm As New FrmProxy
        frm.CKManual.Checked = True
        frm.CBTipodeProxy.SelectedItem = "HTTPS"
        frm.txtServidor.Text = "203.0.113.10"
        frm.txtPorta.Text = "8080"
        frm.CKRequerSenha.Checked = True
        frm.txtUsuario.Text = "usu,ario"
        frm.txtSenha.Text = "se,nha"
        frm = Fechar(frm)
        ' Commas in the user name and password are written as %2C, so the comma-separated setting
        ' always splits into its seven fields.
        Assert.Equal("Manual,HTTPS,203.0.113.10,8080,True,usu%2Cario,se%2Cnha", PSPublic.SettingProxy)
        Dim Proxy As WebProxy = Assert.IsType(Of WebProxy)(WebRequest.DefaultWebProxy)
        Assert.Equal(New Uri("http://203.0.113.10:8080/"), Proxy.Address)
        Dim Login As NetworkCredential = DirectCast(Proxy.Credentials, NetworkCredential)
        Assert.Equal({"usu,ario", "se,nha"}, {Login.UserName, Login.Password})
        Assert.True(frm.CKManual.Checked And frm.CKRequerSenha.Checked)
        Assert.Equal({"HTTPS", "203.0.113.10", "8080", "usu,ario", "se,nha"}, {frm.CBTipodeProxy.Text, frm.txtServidor.Text, frm.txtPorta.Text, frm.txtUsuario.Text, frm.txtSenha.Text})

        frm.CKDeteccaoAutomatica.Checked = True
        frm = Fechar(frm)
        Assert.Equal("Detecção Automática", PSPublic.SettingProxy)
        ' Automatic detection installs a default proxy that is different from the manual one.
        Assert.NotSame(Proxy, WebRequest.DefaultWebProxy)
        Assert.NotNull(WebRequest.DefaultWebProxy)
        Assert.True(frm.CKDeteccaoAutomatica.Checked)

        frm.CKSemProxy.Checked = True
        frm = Fechar(frm)
        Assert.Equal("Sem Proxy", PSPublic.SettingProxy)
        ' "Sem Proxy" leaves no default proxy at all.
        Assert.Null(WebRequest.DefaultWebProxy)
        Assert.True(frm.CKSemProxy.Checked)

        ' Manual with no server or port still closes; the default proxy stays as it was.
        frm.CKManual.Checked = True
        frm = Fechar(frm)
        Assert.Null(WebRequest.DefaultWebProxy)
        ' The failed manual save shows a notification.
        Assert.NotNull(Aberto(Of FrmNotification)())
    End Sub
End Class
