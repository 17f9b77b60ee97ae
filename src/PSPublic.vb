' Holds state and helpers for the whole program: the scan list that the forms share, a byte-size
' formatter, a notification launcher, GZip compression of UTF-8 strings and its reverse, and a
' cue-banner setter for text boxes. The lists are module fields that last for the whole process
' and have no locking of their own.
Imports System.Runtime.InteropServices

Public Module PSPublic
    <DllImport("user32.dll", CharSet:=CharSet.Auto)> _
    Private Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As Integer, <MarshalAs(UnmanagedType.LPWStr)> ByVal lParam As String) As Integer
    End Function

    Private Const EM_SETCUEBANNER As Int32 = &H1501&

    Public Function FileSize(Tamanho As Double) As String
        Dim magnitude() As String = New String() {"B", "KB", "MB", "GB"}
        Dim order As Integer = 0
        Dim ftam As Double = Tamanho
        ' Divides by 1024 until the value is below 1024 or the unit reaches GB. For example, 1536
        ' gives "1.5 KB", while 3 TB stays at "3072 GB". The format keeps at most two decimals.
        While ftam >= 1024 AndAlso (order + 1) < magnitude.Length
            order += 1
            ftam = ftam / 1024
        End While
        Return String.Format("{0:0.##} {1}", ftam, magnitude(order))
    End Function
    Public Sub ShowNotification(Config As Object)
        Dim frm As New FrmNotification
        frm.lblMensagem.Text = Config.ToString
        frm.Show()
    End Sub
    Public SettingProxy As String
    Public PsCAN_Scans As New List(Of PSListViewItem)
    Public AntPermitidos As New List(Of String)
    Public Function StrCompress(StringContent As String) As Byte()
        Dim Buffer As Byte() = Text.Encoding.UTF8.GetBytes(StringContent)
        Using MemoryStream As New IO.MemoryStream
            Using GZipStream As New IO.Compression.GZipStream(MemoryStream, IO.Compression.CompressionMode.Compress)
                GZipStream.Write(Buffer, 0, Buffer.Length)
                ' Closing the GZip stream writes its final block, so the memory stream must be
                ' read only after this call.
                GZipStream.Close()
                Buffer = MemoryStream.ToArray()
            End Using
            MemoryStream.Close()
        End Using
        Return Buffer
    End Function
    Public Function StrDecompress(bytData As Byte()) As Byte()
        Using ms As New IO.MemoryStream(bytData)
            Using zs As New System.IO.Compression.GZipStream(ms, System.IO.Compression.CompressionMode.Decompress)
                Dim total As Integer = 0
                While True
                    ' Grows the working array by 1024 bytes before each read. For 1500 output
                    ' bytes it goes 1024, 2048, 2524, then trims to 1500. The caller's array is
                    ' left unchanged, because only the local reference is replaced.
                    ReDim Preserve bytData(total + 1024 - 1)
                    Dim ReadCount As Integer = zs.Read(bytData, total, 1024)
                    total += ReadCount
                    ' A read may return fewer bytes before the end, so only a read of nothing ends
                    ' the loop and trims to the bytes read; with nothing decompressed the result
                    ' is an empty array.
                    If ReadCount = 0 Then
                        ReDim Preserve bytData(total - 1)
                        Exit While
                    End If
                End While
                zs.Close()
            End Using
            ms.Close()
        End Using
        Return bytData
    End Function
    Public Sub SetSubText(SubText As String, TextBox As Windows.Forms.TextBox)
        ' Empty text is skipped. A wParam of 1 keeps the cue banner visible while the box has
        ' focus.
        If SubText.Length > 0 Then
            SendMessage(TextBox.Handle, EM_SETCUEBANNER, 1, SubText)
        End If
    End Sub

End Module
