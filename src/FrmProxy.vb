' Lets the user choose how the program's web requests reach the network: with no proxy, with the
' system's proxy, or through a manual server with an optional login. The constructor restores that
' choice from PSPublic.SettingProxy, and the closing handler writes it back and sets
' WebRequest.DefaultWebProxy, so the two must keep the same field order. A downloaded page of
' proxies is parsed into LVProxy and filtered by the country and protocol boxes. Double-clicking a
' row copies it into the manual fields. GBackground stays disabled from the start of a download
' until the completion handler runs.
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Public Class FrmProxy

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        CBTipodeProxy.SelectedIndex = 0
        ' These run before the saved setting is read, so a saved manual server and port replace
        ' them.
        PSPublic.SetSubText("203.0.113.10", txtServidor)
        PSPublic.SetSubText("8080", txtPorta)

        CBPais.SelectedIndex = 0
        CBProtocolo.SelectedIndex = 0

        ' The setting is one comma-separated string written at form closing. Field 0 is the mode,
        ' and only "Manual" carries more fields: type, server, port, the login flag, user and
        ' password, the last two escaped so that a comma in them stays inside its field.
        Dim ProxySettings() As String = Split(PSPublic.SettingProxy, ",")
        ' A mode that matches no case leaves every check box as the designer set it.
        Select Case ProxySettings(0)
            Case "Sem Proxy"
                CKSemProxy.Checked = True
            Case "Detecção Automática"
                CKDeteccaoAutomatica.Checked = True
            Case "Manual"
                CKManual.Checked = True
                CBTipodeProxy.SelectedItem = ProxySettings(1)
                txtServidor.Text = ProxySettings(2)
                txtPorta.Text = ProxySettings(3)

                ' The flag is compared with the text Boolean.ToString writes, "True". Any other
                ' value leaves the login box unchecked and its fields empty.
                If ProxySettings(4) = "True" Then
                    'Possui senha
                    CKRequerSenha.Checked = True
                    txtUsuario.Text = Uri.UnescapeDataString(ProxySettings(5))
                    txtSenha.Text = Uri.UnescapeDataString(ProxySettings(6))
                End If
        End Select
    End Sub

    Private Sub CKRequerSenha_CheckedChanged(sender As Object, e As EventArgs) Handles CKRequerSenha.CheckedChanged
        PLogin.Enabled = CKRequerSenha.Checked
    End Sub

    Private Sub CKManual_CheckedChanged(sender As Object, e As EventArgs) Handles CKManual.CheckedChanged
        PManual.Enabled = CKManual.Checked
    End Sub

    Private Sub btnBaixar_Click(sender As Object, e As EventArgs) Handles btnBaixar.Click
        GBackground.Enabled = False
        LVProxy.Items.Clear()

        Using WC As New WebClient
            ' With no proxy the list download goes direct, not through the default proxy this form
            ' may have set.
            WC.Proxy = Nothing
            WC.Encoding = Encoding.UTF8
            ' CONCLUIDO runs when the download ends, whether it succeeds, fails or is cancelled,
            ' and re-enables GBackground.
            AddHandler WC.DownloadStringCompleted, AddressOf CONCLUIDO 'Ao download finalizar
            WC.DownloadStringTaskAsync(ConfigurationManager.AppSettings("ListaProxy")) 'Download é feito sob um thread separado(async)
        End Using
    End Sub

    Private Sub CONCLUIDO(ByVal sender As Object, ByVal e As System.Net.DownloadStringCompletedEventArgs)
        If e.Error Is Nothing AndAlso Not e.Cancelled AndAlso e.Result IsNot Nothing Then
            ' Each table row has eight cells. Cells 1 and 2 become host:port, cell 4 is the
            ' country code, and cell 7 gives the protocol: "no" means HTTP and anything else means
            ' HTTPS. A cell that contains a tag breaks the match, so that row is skipped.
            Dim Expressao As String = "<tr><td>([^<]*)</td><td>([^<]*)</td><td>([^<]*)</td><td>([^<]*)</td><td>([^<]*)</td><td>([^<]*)</td><td>([^<]*)</td><td>([^<]*)</td></tr>"
            Dim Reg As New Regex(Expressao)
            For Each M As Match In Reg.Matches(e.Result)
                If CBPais.Text = "Todos" And CBProtocolo.Text = "Todos" Then
                    Dim NovoItemList As New ListViewItem
                    NovoItemList.Text = M.Groups(1).Value & ":" & M.Groups(2).Value
                    NovoItemList.SubItems.Add(M.Groups(4).Value)
                    'Protcolo
                    NovoItemList.SubItems.Add(IIf(M.Groups(7).Value = "no", "HTTP", "HTTPS"))
                    'Add IconePais
                    NovoItemList.ImageIndex = IIf(GFlags.Images.ContainsKey(M.Groups(4).Value & ".png"), GFlags.Images.IndexOfKey(M.Groups(4).Value & ".png"), 0)
                    LVProxy.Items.Add(NovoItemList)
                ElseIf (M.Groups(4).Value = IIf(CBPais.Text = "Todos", M.Groups(4).Value, CBPais.Text)) And (IIf(M.Groups(7).Value = "no", "HTTP", "HTTPS") = IIf(CBProtocolo.Text = "Todos", IIf(M.Groups(7).Value = "no", "HTTP", "HTTPS"), CBProtocolo.Text)) Then
                    Dim NovoItemList As New ListViewItem
                    NovoItemList.Text = M.Groups(1).Value & ":" & M.Groups(2).Value
                    NovoItemList.SubItems.Add(M.Groups(4).Value)
                    'Protcolo
                    NovoItemList.SubItems.Add(IIf(M.Groups(7).Value = "no", "HTTP", "HTTPS"))
                    'Add IconePais
                    NovoItemList.ImageIndex = IIf(GFlags.Images.ContainsKey(M.Groups(4).Value & ".png"), GFlags.Images.IndexOfKey(M.Groups(4).Value & ".png"), 0)
                    LVProxy.Items.Add(NovoItemList)
                End If
            Next
        End If
        ' This also runs after an error or cancellation, so the panel never stays disabled.
        GBackground.Enabled = True
    End Sub

    Private Sub LVProxy_DoubleClick(sender As Object, e As EventArgs) Handles LVProxy.DoubleClick
        If LVProxy.SelectedItems.Count = 0 Then Exit Sub
        Dim SelectProxy As ListViewItem = LVProxy.SelectedItems(0)
        CKManual.Checked = True
        ' Index 0 is taken to be HTTP and index 1 every other type, following the order of
        ' CBTipodeProxy's items.
        CBTipodeProxy.SelectedIndex = IIf(SelectProxy.SubItems(2).Text = "HTTP", 0, 1)
        txtServidor.Text = SelectProxy.Text.Split(":")(0)
        txtPorta.Text = SelectProxy.Text.Split(":")(1)
    End Sub

    Private Sub FrmProxy_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If CKSemProxy.Checked = True Then
            PSPublic.SettingProxy = "Sem Proxy"
            WebRequest.DefaultWebProxy = Nothing
        ElseIf CKDeteccaoAutomatica.Checked = True Then
            PSPublic.SettingProxy = "Detecção Automática"
            WebRequest.DefaultWebProxy = WebRequest.GetSystemWebProxy
        ElseIf CKManual.Checked = True Then
            ' Server and port are not escaped. Only the user name and password are, so a user
            ' "a,b" is stored as "a%2Cb".
            PSPublic.SettingProxy = "Manual," & CBTipodeProxy.Text & "," & txtServidor.Text & "," & txtPorta.Text & "," & CKRequerSenha.Checked.ToString & "," & Uri.EscapeDataString(txtUsuario.Text) & "," & Uri.EscapeDataString(txtSenha.Text)
            ' The setting is the default proxy of the program's other requests. A server or port
            ' that makes no address leaves the default proxy as it was, and says why.
            Try
                ' CInt throws on a port that isn't a number, and WebProxy throws on a server that
                ' makes no valid address. Both cases go to the Catch.
                Dim Proxy As New WebProxy(txtServidor.Text, CInt(txtPorta.Text))
                If CKRequerSenha.Checked Then Proxy.Credentials = New NetworkCredential(txtUsuario.Text, txtSenha.Text)
                WebRequest.DefaultWebProxy = Proxy
            Catch ex As Exception
                ' The setting string has already been saved, so it persists even though the proxy
                ' was not applied.
                PSPublic.ShowNotification(ex.Message)
            End Try
        End If
    End Sub
End Class
