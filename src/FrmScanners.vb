''' <summary>
''' Lists the scans held in PSPublic.PsCAN_Scans and lets the user open details, share the BBCode or
''' image, refresh the list, or delete scans. The ListView holds the same item objects as the global
''' list. Refresh rebuilds the view from that list, and delete removes from both, which keeps the
''' two in step. Each context-menu action works on every selected row and opens one window per row.
''' </summary>
Public Class FrmScanners
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        For Each lst As PSListViewItem In PSPublic.PsCAN_Scans
            ' Items whose second column reads exactly "0/35" get image 0, and any other text gets
            ' image 1. The change is made on the shared object itself.
            lst.ImageIndex = IIf(lst.SubItems.Item(1).Text = "0/35", 0, 1)
            LVArquivos.Items.Add(lst)
        Next
    End Sub
    Private Sub CTXInformacoes_Click(sender As Object, e As EventArgs) Handles CTXInformacoes.Click
        For Each lstv As ListViewItem In Me.LVArquivos.SelectedItems
            ' The row's position in the ListView is passed on. It matches the position in
            ' PsCAN_Scans only while both hold the same items in the same order.
            Dim frm As FrmScanInfo = New FrmScanInfo(lstv.Index)
            frm.Show()
        Next
    End Sub

    Private Sub CTXAtualizar_Click(sender As Object, e As EventArgs) Handles CTXAtualizar.Click
        ' Clearing first detaches the items, so the same objects can be added again, and scans
        ' added to the global list since the form opened now appear.
        LVArquivos.Items.Clear()
        For Each lst As PSListViewItem In PSPublic.PsCAN_Scans
            lst.ImageIndex = IIf(lst.SubItems.Item(1).Text = "0/35", 0, 1)
            LVArquivos.Items.Add(lst)
        Next
    End Sub

    Private Sub CTXForumBBCode_Click(sender As Object, e As EventArgs) Handles CTXForumBBCode.Click
        For Each lstv As ListViewItem In Me.LVArquivos.SelectedItems
            Dim lv As PSListViewItem = DirectCast(lstv, PSListViewItem)
            Dim frm As FrmCompartilhar = New FrmCompartilhar()
            frm.Nome = System.IO.Path.GetFileNameWithoutExtension(lv.ScanInfo.Nome)
            frm.GetBBCode(lv.ScanInfo.BBCode)
            frm.GetImage(lv.ScanInfo.Image)
            frm.Show()
        Next
    End Sub

    Private Sub CTXImageResult_Click(sender As Object, e As EventArgs) Handles CTXImageResult.Click
        For Each lstv As ListViewItem In Me.LVArquivos.SelectedItems
            Dim lv As PSListViewItem = DirectCast(lstv, PSListViewItem)
            Dim frm As FrmCompartilhar = New FrmCompartilhar()
            frm.Nome = System.IO.Path.GetFileNameWithoutExtension(lv.ScanInfo.Nome)
            frm.GetBBCode(lv.ScanInfo.BBCode)
            frm.GetImage(lv.ScanInfo.Image)
            ' This works like the BBCode action, except that the window opens on the image tab.
            frm.TBInfo.SelectedTab = frm.TBImage
            frm.Show()
        Next
    End Sub

    Private Sub btnExcluirTodos_Click(sender As Object, e As EventArgs) Handles btnExcluirTodos.Click
        ' This empties the shared list too, so any other code that reads PsCAN_Scans then sees no
        ' scans.
        PSPublic.PsCAN_Scans.Clear()
        LVArquivos.Items.Clear()
    End Sub

    Private Sub btnExcluir_Click(sender As Object, e As EventArgs) Handles btnExcluir.Click
        For Each lstv As ListViewItem In Me.LVArquivos.SelectedItems
            Dim lv As PSListViewItem = DirectCast(lstv, PSListViewItem)
            ' PSListViewItem does not override Equals, so Remove matches by reference and drops
            ' this exact object from the shared list.
            PSPublic.PsCAN_Scans.Remove(lv)
            lstv.Remove()
        Next
    End Sub
End Class
