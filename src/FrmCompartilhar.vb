' Fetches a BBCode text and an image from given URLs and lets the user copy or save either one.
' GetBBCode and GetImage start WebClient downloads whose completion handlers fill txtBBCode or
' PImage, hide the matching loading indicator and set a status label. The copy and save buttons
' then read from those two controls, and both save dialogs suggest Nome as the file name.
Imports System.Net
Imports System.Text
Imports System.IO

Public Class FrmCompartilhar
    ''' <summary>
    ''' Default file name offered by both save dialogs.
    ''' </summary>
    Public Nome As String

#Region "Botões de Copiar / Salvar"

    Private Sub btnCopiarBBCode_Click(sender As Object, e As EventArgs) Handles btnCopiarBBCode.Click
        ' Clipboard.SetText throws on an empty string, so empty text is skipped.
        If txtBBCode.Text = "" Then Exit Sub
        Clipboard.SetText(txtBBCode.Text, TextDataFormat.Text)
    End Sub

    ' Salva o Resultado do Scan !
    Private Sub btnSalvarBBCode_Click(sender As Object, e As EventArgs) Handles btnSalvarBBCode.Click
        Dim objStreamWriter As StreamWriter
        Dim objSave As New SaveFileDialog
        objSave.Filter = "DOCUMETO TEXTO (*.txt)|*.txt|TODOS ARQUIVOS (*.*)|*.*"
        objSave.Title = "SALVAR RESULTADO"
        objSave.FileName = Nome

        If objSave.ShowDialog() = DialogResult.OK Then
            objStreamWriter = New StreamWriter(objSave.FileName)
            objStreamWriter.Write(txtBBCode.Text)
            objStreamWriter.Close()
        End If
    End Sub

#End Region

#Region "Downloads"

#Region "BBCode"

    ''' <summary>
    ''' The text is handed to CONCLUIDO_BBCODE when the download completes, and the encoding is set
    ''' first so the result is decoded as UTF-8.
    ''' </summary>
    Public Sub GetBBCode(ByVal URL As String)
        Using cliente As New WebClient
            AddHandler cliente.DownloadStringCompleted, AddressOf CONCLUIDO_BBCODE
            cliente.Encoding = Encoding.UTF8
            cliente.DownloadStringTaskAsync(New Uri(URL))
        End Using
    End Sub

    ''' <summary>
    ''' The checks run in this order because reading e.Result throws when the download was cancelled
    ''' or failed.
    ''' </summary>
    Private Sub CONCLUIDO_BBCODE(ByVal sender As Object, ByVal e As System.Net.DownloadStringCompletedEventArgs)
        ' Resultado Cancelado !
        If e.Cancelled Then
            lblStatusBBCode.Text = "Cancelled..."

            ' Resultado com Erro !
        ElseIf Not e.Error Is Nothing Then
            lblStatusBBCode.Text = e.Error.Message

            ' Resultado Concluido !
        ElseIf Not e.Result Is Nothing Then
            ' Turns HTML breaks into real lines, so "a<br>b" becomes two lines; the loading
            ' indicator is hidden only on success.
            txtBBCode.Text = e.Result.Replace("<br>", vbNewLine)
            PCarregandoBBCode.Visible = False
            lblStatusBBCode.Text = "OK"
        End If
    End Sub
#End Region

#Region "Imagem"
    ' Salva o Resultado do Scan !
    Private Sub btnSalvarImage_Click(sender As Object, e As EventArgs) Handles btnSalvarImage.Click
        If PImage.Image Is Nothing Then Exit Sub
        Dim objSave As New SaveFileDialog
        objSave.Filter = "ARQUIVOS (*.png)|*.png|TODOS ARQUIVOS (*.*)|*.*"
        objSave.Title = "SALVAR RESULTADO"
        objSave.FileName = Nome

        If objSave.ShowDialog() = DialogResult.OK Then
            PImage.Image.Save(objSave.FileName)
        End If
    End Sub

    ' Copiar para Area de Transferencia !
    Private Sub btnCopiarImage_Click(sender As Object, e As EventArgs) Handles btnCopiarImage.Click
        If PImage.Image Is Nothing Then Exit Sub
        Dim filesToCopy As Specialized.StringCollection
        ' The PNG goes to a timestamped file in the temp folder, so that file can be put on the
        ' clipboard.
        Dim strUserTemp As String = Environ("temp") & "\" & Now.ToString("ddMMyyyyhhmmssfff") & ".png"
        PImage.Image.Save(strUserTemp, Imaging.ImageFormat.Png)
        filesToCopy = New Specialized.StringCollection
        filesToCopy.Add(strUserTemp)
        ' The clipboard holds the file path, so a paste yields a PNG file rather than a bitmap.
        Clipboard.SetFileDropList(filesToCopy)
    End Sub

    Public Sub GetImage(ByVal URL As String)
        Using cliente As New WebClient
            AddHandler cliente.DownloadDataCompleted, AddressOf CONCLUIDO_IMAGE
            ' CONCLUIDO_IMAGE receives the downloaded bytes.
            cliente.DownloadDataTaskAsync(New Uri(URL))
        End Using
    End Sub

    Private Sub CONCLUIDO_IMAGE(ByVal sender As Object, ByVal e As System.Net.DownloadDataCompletedEventArgs)

        ' Resultado Cancelado
        If e.Cancelled Then
            lblStatusImage.Text = "Cancelled..."
            Exit Sub
        End If

        ' Resultado com Erro
        If Not e.Error Is Nothing Then
            lblStatusImage.Text = "Error: " & e.Error.Message
            Exit Sub
        End If

        ' Resultado Concluido
        If Not e.Result Is Nothing Then
            Try
                ' Imagem Obtida com Sucesso.
                PImage.Image = Image.FromStream(New IO.MemoryStream(e.Result))
                PCarregandoImage.Visible = False
                lblStatusImage.Text = "OK"
            Catch ex As Exception
                lblStatusImage.Text = "Error: " & ex.Message
            End Try
        End If

    End Sub
#End Region

#End Region

End Class
