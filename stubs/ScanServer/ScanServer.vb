' Stand-in for the online multi-engine scan service, which can't be had here: a small HTTP
' server on 127.0.0.1 that scans what it receives for real (hashes, and each engine looks for
' the EICAR test string) and serves the BB-code, image and JSON of each scan, plus a free
' proxy list read from ../proxies.txt. Usage: mono ScanServer.exe PORT
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports ZVirus_Scanner

''' <summary>
''' Main handles one request at a time in a blocking loop, and any exception's message goes back as
''' a 500 response. Responder splits the path into a route and an optional number. A POST to scan is
''' parsed by Escanear, stored in the in-memory Scans list and returned as JSON. The bbcode, image
''' and result routes look a scan up by its position in that list, and that position is also the
''' number in each scan's three links. Scans live only in memory, so after a restart old links give
''' 404 or show newer scans.
''' </summary>
Module ScanServer
    Private ReadOnly Motores As String() = {"AVGFree", "Avast", "AntiVir(Avira)", "BitDefender", "ClamAntivirus", "COMODO", "Dr.Web", "eTrust-Vet", "F-PROT", "F-Secure", "GData", "IKARUSSecurity", "Kaspersky", "McAfee", "MSSecurityEss.", "ESETNOD32", "Norman", "PandaSecurity", "A-Squared", "QuickHealAntivirus", "SoloAntivirus", "Sophos", "TrendMicro", "VBA32", "Ad-Aware", "BullGuard", "Forticlient", "K7Ultimate", "NANO", "PandaCMD", "VIPRE", "SUPERAntiSpyware", "TwisterAntivirus", "Norton", "Zoner"}
    Private Const EICAR As String = "X5O!P%@AP[4\PZX54(P^)7CC)7}$EICAR-STANDARD-ANTIVIRUS-TEST-FILE!$H+H*"
    Private ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)
    Private ReadOnly Scans As New List(Of JsScan)

    Sub Main(args As String())
        Dim Servidor As New HttpListener
        Servidor.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        Servidor.Start()
        Console.WriteLine("ScanServer listening on http://127.0.0.1:" & args(0) & "/")
        While True
            Dim Contexto As HttpListenerContext = Servidor.GetContext()
            Try
                Responder(Contexto)
            Catch ex As Exception
                Contexto.Response.StatusCode = 500
                Enviar(Contexto, ex.Message, "text/plain")
            End Try
        End While
    End Sub

    Private Sub Responder(Contexto As HttpListenerContext)
        Dim Partes As String() = Contexto.Request.Url.AbsolutePath.Trim("/"c).Split("/"c)
        Dim Scan As JsScan = Nothing
        If Partes.Length = 2 AndAlso IsNumeric(Partes(1)) AndAlso CInt(Partes(1)) < Scans.Count Then Scan = Scans(CInt(Partes(1)))

        If Contexto.Request.HttpMethod = "POST" AndAlso Partes(0) = "scan" Then
            Enviar(Contexto, JsonConvert.SerializeObject(Escanear(Contexto)), "application/json")
        ElseIf Partes(0) = "proxies" Then
            Enviar(Contexto, ListaProxies(), "text/html")
        ElseIf Scan IsNot Nothing AndAlso Partes(0) = "bbcode" Then
            Enviar(Contexto, BBCode(Scan), "text/plain")
        ElseIf Scan IsNot Nothing AndAlso Partes(0) = "image" Then
            Contexto.Response.ContentType = "image/png"
            Imagem(Scan).Save(Contexto.Response.OutputStream, Imaging.ImageFormat.Png)
            Contexto.Response.Close()
        ElseIf Scan IsNot Nothing AndAlso Partes(0) = "result" Then
            Enviar(Contexto, JsonConvert.SerializeObject(Scan), "application/json")
        Else
            Contexto.Response.StatusCode = 404
            Enviar(Contexto, "Not found", "text/plain")
        End If
    End Sub

    Private Sub Enviar(Contexto As HttpListenerContext, Texto As String, Tipo As String)
        Dim Dados As Byte() = Encoding.UTF8.GetBytes(Texto)
        Contexto.Response.ContentType = Tipo & "; charset=utf-8"
        Contexto.Response.OutputStream.Write(Dados, 0, Dados.Length)
        Contexto.Response.Close()
    End Sub

    ' The file arrives as the single part of a multipart/form-data body (WebClient.UploadFile).
    Private Function Escanear(Contexto As HttpListenerContext) As JsScan
        Dim Corpo As New IO.MemoryStream
        Contexto.Request.InputStream.CopyTo(Corpo)
        Dim Texto As String = Latin1.GetString(Corpo.ToArray())
        Dim Limite As String = vbCrLf & "--" & Contexto.Request.ContentType.Split({"boundary="}, StringSplitOptions.None)(1)
        Dim Inicio As Integer = Texto.IndexOf(vbCrLf & vbCrLf) + 4
        Dim Conteudo As String = Texto.Substring(Inicio, Texto.IndexOf(Limite, Inicio) - Inicio)
        Dim Dados As Byte() = Latin1.GetBytes(Conteudo)

        Dim Pedidos As String = Contexto.Request.QueryString("engines")
        Dim Usados As String() = If(String.IsNullOrEmpty(Pedidos), Motores, Pedidos.Split(","c))
        Dim Veredito As String = If(Conteudo.Contains(EICAR), "EICAR-Test-File", "Clean")
        Dim Scan As New JsScan
        For Each Motor As String In Usados
            Scan.Result.Add(New JsInfo With {.Nome = Motor, .Detected = Veredito})
        Next
        Dim Deteccoes As Integer = Scan.Result.Where(Function(I) I.Detected <> "Clean").Count()
        Dim Base As String = Contexto.Request.Url.GetLeftPart(UriPartial.Authority) & "/"
        Scan.Nome = IO.Path.GetFileName(Regex.Match(Texto, "filename=""([^""]*)""").Groups(1).Value)
        Scan.Tamanho = PSPublic.FileSize(Dados.Length)
        Scan.MD5 = Resumo(MD5.Create().ComputeHash(Dados))
        Scan.SHA1 = Resumo(SHA1.Create().ComputeHash(Dados))
        Scan.Resultado = Deteccoes & "/" & Usados.Length
        Scan.DataHora = Now.ToString("yyyy-MM-dd HH:mm:ss")
        Scan.Status = If(Deteccoes = 0, "Clean", "Infected")
        SyncLock Scans
            Scan.BBCode = Base & "bbcode/" & Scans.Count
            Scan.Image = Base & "image/" & Scans.Count
            Scan.URL = Base & "result/" & Scans.Count
            Scans.Add(Scan)
        End SyncLock
        Return Scan
    End Function

    Private Function Resumo(Hash As Byte()) As String
        Return BitConverter.ToString(Hash).Replace("-", "").ToLower()
    End Function

    Private Function BBCode(Scan As JsScan) As String
        Dim Linhas As New List(Of String) From {"[b]Scan Result: " & Scan.Nome & "[/b]", "Size: " & Scan.Tamanho, "MD5: " & Scan.MD5, "SHA1: " & Scan.SHA1, "Result: " & Scan.Resultado & " (" & Scan.Status & ")", "Date/Time: " & Scan.DataHora, ""}
        For Each Info As JsInfo In Scan.Result
            Linhas.Add(Info.Nome & ": [color=" & If(Info.Detected = "Clean", "green", "red") & "]" & Info.Detected & "[/color]")
        Next
        Return String.Join("<br>", Linhas)
    End Function

    Private Function Imagem(Scan As JsScan) As Bitmap
        Dim B As New Bitmap(360, 30 + 16 * Scan.Result.Count)
        Using G As Graphics = Graphics.FromImage(B), Fonte As New Font("Tahoma", 8.25!)
            G.Clear(Color.White)
            G.DrawString(Scan.Nome & " - " & Scan.Resultado, New Font(Fonte, FontStyle.Bold), Brushes.Black, 6, 6)
            For i As Integer = 0 To Scan.Result.Count - 1
                G.DrawString(Scan.Result(i).Nome, Fonte, Brushes.Black, 6, 26 + 16 * i)
                G.DrawString(Scan.Result(i).Detected, Fonte, If(Scan.Result(i).Detected = "Clean", Brushes.Green, Brushes.Red), 200, 26 + 16 * i)
            Next
        End Using
        Return B
    End Function

    ' Each line of proxies.txt holds the eight tab-separated cells of one row.
    Private Function ListaProxies() As String
        Dim Html As New StringBuilder("<table><tbody>")
        For Each Linha As String In IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "proxies.txt"))
            Html.Append("<tr><td>" & Linha.Replace(vbTab, "</td><td>") & "</td></tr>")
        Next
        Return Html.Append("</tbody></table>").ToString()
    End Function
End Module
