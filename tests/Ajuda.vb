' The forms share PSPublic's lists and settings, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ajuda
    Private Servidor As Process

    ' Pumps the message loop, as the program's own would, until the condition holds or 20 s pass.
    Sub Esperar(Condicao As Func(Of Boolean))
        ' Esperar works against a 20-second deadline. DoEvents lets posted completion handlers and
        ' form timers run on this thread between checks. The final Assert fails the test if the
        ' condition never became true.
        Dim Limite As Date = Now.AddSeconds(20)
        While Not Condicao() AndAlso Now < Limite
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.True(Condicao())
    End Sub

    Function Aberto(Of T As Form)() As T
        ' Aberto returns the most recently opened form of type T, or Nothing when none is open.
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    Sub FecharTodos()
        ' The list is copied first because closing a form removes it from OpenForms while the loop
        ' runs.
        For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
            F.Close()
        Next
    End Sub

    ' Starts the scan service stand-in on the port of the tests' App.config.
    Sub IniciarServidor()
        ' The synchronization context is set on every call, even when the server is already
        ' running. This lets async completions started by the test be posted to the loop that
        ' Esperar pumps.
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        ' One server process is shared by all the test classes and is started again only after
        ' PararServidor.
        If Servidor IsNot Nothing Then Exit Sub
        Dim Endereco As String = Configuration.ConfigurationManager.AppSettings("ServidorScan")
        Dim Exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ScanServer.exe")
        Servidor = Process.Start(New ProcessStartInfo("mono", """" & Exe & """ " & New Uri(Endereco).Port) With {.UseShellExecute = False})
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() PararServidor()
        ' The loop polls /proxies up to 100 times, 100 ms apart, until the listener answers. The
        ' proxy is set to Nothing so a default proxy left by a test cannot route the request. If
        ' the server never answers, the loop just ends.
        For i As Integer = 1 To 100
            Try
                Using WC As New Net.WebClient
                    WC.Proxy = Nothing
                    WC.DownloadString(Endereco & "/proxies")
                    Exit Sub
                End Using
            Catch ex As Net.WebException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    Sub PararServidor()
        If Servidor Is Nothing Then Exit Sub
        Servidor.Kill()
        ' Waiting for the exit makes sure the port is closed before a test expects a connection to
        ' fail.
        Servidor.WaitForExit()
        Servidor = Nothing
    End Sub

    Function NovoScan(Nome As String, Resultado As String, Status As String, ParamArray Motores As String()) As PSListViewItem
        Dim Item As New PSListViewItem With {.Text = Nome}
        Item.SubItems.Add(Resultado)
        Item.SubItems.Add("2026-12-15 10:00:00")
        Item.ScanInfo = New PSListViewItem.AntInfo With {.BBCode = "bb:" & Nome, .Image = "img:" & Nome, .Nome = Nome, .Tamanho = "1 KB", .MD5 = "md5", .SHA1 = "sha1",
            .Resultado = Resultado, .DataHora = "2026-12-15 10:00:00", .URL = "url:" & Nome, .Status = Status}
        ' Each engine argument has the form "Name=Verdict"; for example, "Avast=Trojan.Gen" gives
        ' Nome "Avast" and Resultado "Trojan.Gen".
        Item.Result = Motores.Select(Function(M) New PSListViewItem.AntResult With {.Nome = M.Split("="c)(0), .Resultado = M.Split("="c)(1)}).ToList()
        Return Item
    End Function
End Module
