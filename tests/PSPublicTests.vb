''' <summary>
''' Checks the shared helpers: the unit steps of FileSize, the StrCompress/StrDecompress round trip,
''' SetSubText with empty text, and the pixels that PSTabControl and the top bar paint themselves.
''' Dispose closes the forms that the drawing test leaves open.
''' </summary>
Public Class PSPublicTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharTodos()
    End Sub

    <Theory>
    <InlineData(0.0, "0 B")>
    <InlineData(1023.0, "1023 B")>
    <InlineData(1024.0, "1 KB")>
    <InlineData(1536.0, "1.5 KB")>
    <InlineData(1365.0, "1.33 KB")>
    <InlineData(5497558138880.0, "5120 GB")>
    Public Sub FileSize_DivideAte1024AteGB(Tamanho As Double, Esperado As String)
        Assert.Equal(Esperado, FileSize(Tamanho))
    End Sub

    ' Empty, shorter than, exactly and many times the 1024-byte read of StrDecompress.
    <Theory>
    <InlineData(0)>
    <InlineData(5)>
    <InlineData(1024)>
    <InlineData(70000)>
    Public Sub StrCompress_StrDecompress_IdaEVolta(Tamanho As Integer)
        ' The generator is seeded with the length, so each case gets the same text on every run.
        ' The characters 32 to 126 are printable ASCII, so each one is one byte in UTF-8.
        Dim Sorteio As New Random(Tamanho)
        Dim Texto As String = New String(Enumerable.Range(0, Tamanho).Select(Function(i) ChrW(Sorteio.Next(32, 127))).ToArray())
        Assert.Equal(Texto, Text.Encoding.UTF8.GetString(StrDecompress(StrCompress(Texto))))
    End Sub

    <Fact>
    Public Sub SetSubText_IgnoraTextoVazio()
        Using Caixa As New TextBox
            SetSubText("203.0.113.10", Caixa)
            ' The test passes only if neither call throws, including the one with empty text and
            ' no control.
            SetSubText("", Nothing)
        End Using
    End Sub

    ' Both controls draw themselves: the selected side tab's left line and the bar's gradient.
    <Fact>
    Public Sub PSTabControlEPSTopBAR_DesenhamASiMesmos()
        Using frm As New FrmProxy
            frm.Show()
            Dim Abas As PSTabControl = frm.PsTabControl1
            Dim B As New Bitmap(Abas.Width, Abas.Height)
            Abas.DrawToBitmap(B, New Rectangle(0, 0, B.Width, B.Height))
            Dim Aba0 As Rectangle = Abas.GetTabRect(0), Aba1 As Rectangle = Abas.GetTabRect(1)
            ' The pixel at x = 0, halfway down each tab's height, must have the selected or
            ' unselected colour of that tab.
            Assert.Equal(Abas.SelectedColor.ToArgb(), B.GetPixel(0, Aba0.Y + Aba0.Height \ 2).ToArgb())
            Assert.Equal(Abas.UnSelectedColor.ToArgb(), B.GetPixel(0, Aba1.Y + Aba1.Height \ 2).ToArgb())
        End Using
        Using frm As New FrmMain
            frm.Show()
            Dim B As New Bitmap(frm.PTopo.Width, frm.PTopo.Height)
            frm.PTopo.DrawToBitmap(B, New Rectangle(0, 0, B.Width, B.Height))
            Dim Topo As Color = B.GetPixel(0, 0)
            ' The sum of the channel differences from (40, 121, 255) may be at most 6, which
            ' allows for the rounding in the gradient.
            Assert.InRange(Math.Abs(Topo.R - 40) + Math.Abs(Topo.G - 121) + Math.Abs(Topo.B - 255), 0, 6)
        End Using
    End Sub
End Class
