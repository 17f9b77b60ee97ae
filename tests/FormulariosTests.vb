''' <summary>
''' Drives the program's windows directly by showing them, clicking buttons with PerformClick and
''' reading control state, with the shared PsCAN_Scans and AntPermitidos lists filled and cleared
''' inside each test. Dispose closes every open form through FecharTodos, so Aberto in a later test
''' cannot find a window left over from an earlier one. Modal dialogs are closed from
''' Application.Idle by Dialogo; otherwise ShowDialog would block the click that opened them.
''' </summary>
Public Class FormulariosTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharTodos()
    End Sub

    <Fact>
    Public Sub Inicio_CriaFrmMainComoJanelaPrincipal()
        Dim App As New ZVirus_Scanner.My.MyApplication()
        ' OnCreateMainForm is not public, so it is invoked by reflection; this sets the
        ' application's main form without running the application.
        GetType(ZVirus_Scanner.My.MyApplication).GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(App, Nothing)
        Assert.IsType(Of FrmMain)(App.ApplicationContext.MainForm)
    End Sub

    <Fact>
    Public Sub JanelaPrincipal_BotoesAbremOsFormularios()
        Dim frm As New FrmMain
        frm.Show()
        PsCAN_Scans.Clear()
        PsCAN_Scans.Add(NovoScan("a.txt", "0/35", "Clean"))
        frm.btnScanners.PerformClick()
        ' A second click must not open another history window, because FrmMain shows the default
        ' instance.
        frm.btnScanners.PerformClick()
        Assert.Single(Application.OpenForms.OfType(Of FrmScanners)())
        PsCAN_Scans.Clear()
        Assert.IsType(Of FrmConfig)(Dialogo(frm.btnConfig))
        Assert.IsType(Of FrmProxy)(Dialogo(frm.btnProxy))
        Assert.IsType(Of FrmCreditos)(Dialogo(frm.btnCreditos))
    End Sub

    ' Closes the modal form that the button opens, once its loop is idle, and returns it.
    Private Function Dialogo(Botao As Button) As Form
        Dim Modal As Form = Nothing
        ' The handler runs once the modal loop has no messages left. It takes the first modal
        ' form, records it and closes it, which ends ShowDialog and lets PerformClick return.
        Dim Fechar As EventHandler = Sub()
                                         Dim F As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(A) A.Modal)
                                         If F IsNot Nothing Then Modal = F : F.Close()
                                     End Sub
        AddHandler Application.Idle, Fechar
        Botao.PerformClick()
        ' The handler is removed so that later idle events cannot close some other modal form.
        RemoveHandler Application.Idle, Fechar
        Return Modal
    End Function

    <Fact>
    Public Sub Motores_SelecionarTodosSalvarEReabrir()
        AntPermitidos.Clear()
        Using frm As New FrmConfig
            frm.Show()
            frm.CKSelecionarTodos.Checked = True
            Assert.True(frm.LVAntVirus.Items.Cast(Of ListViewItem)().All(Function(I) I.Checked))
            ' Unchecking "select all" clears every engine; only the two engines checked afterwards
            ' are saved.
            frm.CKSelecionarTodos.Checked = False
            frm.LVAntVirus.Items("Norton").Checked = True
            frm.LVAntVirus.Items("Dr.Web").Checked = True
            frm.btnSalvar.PerformClick()
        End Using
        ' The saved order is Dr.Web, Norton even though Norton was checked first, so the saved
        ' order does not follow the order of clicking.
        Assert.Equal({"Dr.Web", "Norton"}, AntPermitidos)
        Using frm As New FrmConfig
            ' The second form is not shown, yet it already reflects AntPermitidos.
            Assert.Equal({"Dr.Web", "Norton"}, frm.LVAntVirus.CheckedItems.Cast(Of ListViewItem)().Select(Function(I) I.Text))
        End Using
        AntPermitidos.Clear()
    End Sub

    <Fact>
    Public Sub Historico_IconesAtualizarExcluirExcluirTodos()
        PsCAN_Scans.Clear()
        PsCAN_Scans.Add(NovoScan("a.txt", "0/35", "Clean"))
        PsCAN_Scans.Add(NovoScan("b.exe", "3/35", "Infected"))
        Dim frm As New FrmScanners
        frm.Show()
        ' Icon 0 marks the clean "0/35" result and icon 1 marks the infected one.
        Assert.Equal({0, 1}, Icones(frm))
        ' Only an exact "0/35" gets the clean icon.
        PsCAN_Scans.Add(NovoScan("c.txt", "0/3", "Clean"))
        ' The view is refreshed only through CTXAtualizar; adding an item to the list does not
        ' update it.
        frm.CTXAtualizar.PerformClick()
        Assert.Equal({0, 1, 1}, Icones(frm))

        frm.LVArquivos.Items(1).Selected = True
        frm.btnExcluir.PerformClick()
        ' Excluir removes the selected scan from PsCAN_Scans itself, while the view changes only
        ' on the next refresh.
        Assert.Equal({"a.txt", "c.txt"}, PsCAN_Scans.Select(Function(S) S.Text))
        frm.CTXAtualizar.PerformClick()
        Assert.Equal(2, frm.LVArquivos.Items.Count)

        frm.btnExcluirTodos.PerformClick()
        frm.CTXAtualizar.PerformClick()
        Assert.Empty(PsCAN_Scans)
        Assert.Empty(frm.LVArquivos.Items)
    End Sub

    Private Function Icones(frm As FrmScanners) As Integer()
        Return frm.LVArquivos.Items.Cast(Of ListViewItem)().Select(Function(I) I.ImageIndex).ToArray()
    End Function

    <Fact>
    Public Sub Detalhes_AbertosPelaInformacaoComLinhasECores()
        PsCAN_Scans.Clear()
        PsCAN_Scans.Add(NovoScan("a.txt", "0/35", "Clean", "Avast=Clean"))
        ' A lowercase status and an upper-case engine verdict test how letter case affects the
        ' colours.
        PsCAN_Scans.Add(NovoScan("b.exe", "1/2", "clean", "Avast=Trojan.Gen", "Zoner=CLEAN"))
        Dim Historico As New FrmScanners
        Historico.Show()
        Historico.LVArquivos.Items(1).Selected = True
        ' The details window opens without being modal, so it is found afterwards through Aberto.
        Historico.CTXInformacoes.PerformClick()

        Dim frm As FrmScanInfo = Aberto(Of FrmScanInfo)()
        Dim Linhas = frm.LVInformacoes.Items.Cast(Of ListViewItem)().Select(Function(I) I.SubItems(1).Text)
        ' The ten rows follow the ScanInfo fields in order: BBCode, Image, Nome, Tamanho, MD5,
        ' SHA1, Resultado, DataHora, URL and Status.
        Assert.Equal({"bb:b.exe", "img:b.exe", "b.exe", "1 KB", "md5", "sha1", "1/2", "2026-12-15 10:00:00", "url:b.exe", "clean"}, Linhas)
        Dim Verde As Color = Color.FromArgb(108, 191, 109), Vermelho As Color = Color.FromArgb(219, 100, 96)
        ' Status is green only for an exact "Clean"; an engine's verdict in any letter case.
        Assert.Equal(Vermelho, frm.LVInformacoes.Items(9).SubItems(1).ForeColor)
        Assert.Equal({"Avast", "Zoner"}, frm.LVResultado.Items.Cast(Of ListViewItem)().Select(Function(I) I.Text))
        Assert.Equal(Vermelho, frm.LVResultado.Items(0).SubItems(1).ForeColor)
        Assert.Equal(Verde, frm.LVResultado.Items(1).SubItems(1).ForeColor)
        ' An engine without an icon of its own gets BitDefender's.
        Assert.Equal(frm.GList.Images.IndexOfKey("Avast.png"), frm.LVResultado.Items(0).ImageIndex)
        ' Zoner has no icon key of its own in GList.
        Assert.Equal(frm.GList.Images.IndexOfKey("BitDefender.png"), frm.LVResultado.Items(1).ImageIndex)
        PsCAN_Scans.Clear()
    End Sub

    <Fact>
    Public Sub Form1_TocaTrack30EFechaNoOK()
        Dim frm As New Form1
        frm.Show()
        Assert.NotNull(frm.PictureBox1.Image)
        frm.Button1.PerformClick()
        ' Button1 closes the form and disposes it.
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub Notificacao_NoCantoInferiorDireitoEFechaSozinha()
        PSPublic.ShowNotification("Unable to connect to the remote server")
        Dim frm As FrmNotification = Aberto(Of FrmNotification)()
        Assert.Equal("Unable to connect to the remote server", frm.lblMensagem.Text)
        Assert.True(frm.TopMost)
        ' The right and bottom edges of the notification must touch those of the primary screen's
        ' working area.
        Assert.Equal(New Point(Screen.PrimaryScreen.WorkingArea.Right, Screen.PrimaryScreen.WorkingArea.Bottom), New Point(frm.Right, frm.Bottom))
        ' The notification's timer closes it; the test fails if that has not happened within 20
        ' seconds.
        Esperar(Function() frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub Creditos_AbreComSuasImagensELinks()
        Using frm As New FrmCreditos
            frm.Show()
            Assert.All({frm.PBlogger, frm.PBYoutube, frm.PBFacebook, frm.PictureBox1}, Sub(P) Assert.NotNull(P.Image))
            Assert.Equal("scan-site.example", frm.LBpscan.Text)
        End Using
    End Sub
End Class
