Public Class FrmConfig

    Public Sub New()
        InitializeComponent()

        ' The string indexer Items(key) matches on Name, so each item's Text is copied into Name
        ' before the lookup below.
        For Each LvItem As ListViewItem In LVAntVirus.Items
            LvItem.Name = LvItem.Text
        Next

        ' Each saved entry must equal an item's text exactly.
        For Each Item As String In AntPermitidos
            LVAntVirus.Items(Item).Checked = True
        Next
    End Sub

    Private Sub CKSelecionarTodos_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CKSelecionarTodos.CheckedChanged
        For Each Item As ListViewItem In LVAntVirus.Items
            Item.Checked = CKSelecionarTodos.Checked
        Next
    End Sub

    Private Sub btnSalvar_Click(sender As System.Object, e As System.EventArgs) Handles btnSalvar.Click
        AntPermitidos.Clear()

        For Each Item As ListViewItem In LVAntVirus.Items
            If Item.Checked Then
                AntPermitidos.Add(Item.Text)
            End If
        Next
        Me.Close()
    End Sub
End Class
