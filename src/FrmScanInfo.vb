' Shows one stored scan: each engine result becomes a row with a coloured verdict and engine icon,
' and the scan's summary fields fill the fixed rows of the information list.
Imports ZVirus_Scanner.PSListViewItem

Public Class FrmScanInfo

    Public Sub New(ID As Integer)
        ' Must run first, because the code below uses the designer's image list and list views.
        Me.InitializeComponent()

        Dim _PsCAN_Scan As PSListViewItem = PsCAN_Scans(ID)
        Dim _Itens As New List(Of ListViewItem)

        For Each RST As AntResult In _PsCAN_Scan.Result
            Dim NewItem As New ListViewItem
            ' Lets the subitem colour set below take effect.
            NewItem.UseItemStyleForSubItems = False
            NewItem.Text = RST.Nome
            NewItem.SubItems.Add(RST.Resultado)
            ' Lowercasing makes "CLEAN" green too; any other verdict is red.
            NewItem.SubItems(1).ForeColor = IIf(RST.Resultado.ToLower = "clean", Color.FromArgb(108, 191, 109), Color.FromArgb(219, 100, 96))
            ' Engine "X" uses the image keyed "X.png", falling back to "BitDefender.png".
            NewItem.ImageIndex = IIf(Me.GList.Images.ContainsKey(RST.Nome & ".png"), Me.GList.Images.IndexOfKey(RST.Nome & ".png"), Me.GList.Images.IndexOfKey("BitDefender.png"))
            _Itens.Add(NewItem)

        Next

        Me.LVResultado.Items.AddRange(_Itens.ToArray)

        ' Rows 0 to 9 must already exist with a second column.
        Me.LVInformacoes.Items(0).SubItems(1).Text = _PsCAN_Scan.ScanInfo.BBCode
        Me.LVInformacoes.Items(1).SubItems(1).Text = _PsCAN_Scan.ScanInfo.Image
        Me.LVInformacoes.Items(2).SubItems(1).Text = _PsCAN_Scan.ScanInfo.Nome
        Me.LVInformacoes.Items(3).SubItems(1).Text = _PsCAN_Scan.ScanInfo.Tamanho
        Me.LVInformacoes.Items(4).SubItems(1).Text = _PsCAN_Scan.ScanInfo.MD5
        Me.LVInformacoes.Items(5).SubItems(1).Text = _PsCAN_Scan.ScanInfo.SHA1
        Me.LVInformacoes.Items(6).SubItems(1).Text = _PsCAN_Scan.ScanInfo.Resultado
        Me.LVInformacoes.Items(7).SubItems(1).Text = _PsCAN_Scan.ScanInfo.DataHora
        Me.LVInformacoes.Items(8).SubItems(1).Text = _PsCAN_Scan.ScanInfo.URL
        Me.LVInformacoes.Items(9).SubItems(1).Text = _PsCAN_Scan.ScanInfo.Status
        ' This check is case-sensitive, unlike the engine check, so only exactly "Clean" is green.
        Me.LVInformacoes.Items(9).SubItems(1).ForeColor = IIf(_PsCAN_Scan.ScanInfo.Status = "Clean", Color.FromArgb(108, 191, 109), Color.FromArgb(219, 100, 96))

    End Sub

End Class
