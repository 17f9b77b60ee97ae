<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmScanners
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ColumnHeader1 As System.Windows.Forms.ColumnHeader
        Dim ColumnHeader2 As System.Windows.Forms.ColumnHeader
        Dim ColumnHeader3 As System.Windows.Forms.ColumnHeader
        Dim CTXCompartilhar As System.Windows.Forms.ToolStripMenuItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmScanners))
        Me.CTXForumBBCode = New System.Windows.Forms.ToolStripMenuItem()
        Me.CTXImageResult = New System.Windows.Forms.ToolStripMenuItem()
        Me.LVArquivos = New System.Windows.Forms.ListView()
        Me.CM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CTXAtualizar = New System.Windows.Forms.ToolStripMenuItem()
        Me.CTXInformacoes = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnExcluir = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnExcluirTodos = New System.Windows.Forms.ToolStripMenuItem()
        Me.GList = New System.Windows.Forms.ImageList(Me.components)
        ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        CTXCompartilhar = New System.Windows.Forms.ToolStripMenuItem()
        Me.CM.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColumnHeader1
        '
        ColumnHeader1.Text = "Name"
        ColumnHeader1.Width = 144
        '
        'ColumnHeader2
        '
        ColumnHeader2.Text = "Result"
        ColumnHeader2.Width = 144
        '
        'ColumnHeader3
        '
        ColumnHeader3.Text = "Data / Time"
        ColumnHeader3.Width = 144
        '
        'CTXCompartilhar
        '
        CTXCompartilhar.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CTXForumBBCode, Me.CTXImageResult})
        CTXCompartilhar.Image = CType(resources.GetObject("CTXCompartilhar.Image"), System.Drawing.Image)
        CTXCompartilhar.Name = "CTXCompartilhar"
        CTXCompartilhar.Size = New System.Drawing.Size(152, 22)
        CTXCompartilhar.Text = "Share"
        '
        'CTXForumBBCode
        '
        Me.CTXForumBBCode.Image = CType(resources.GetObject("CTXForumBBCode.Image"), System.Drawing.Image)
        Me.CTXForumBBCode.Name = "CTXForumBBCode"
        Me.CTXForumBBCode.Size = New System.Drawing.Size(159, 22)
        Me.CTXForumBBCode.Text = "Forum BB-Code"
        '
        'CTXImageResult
        '
        Me.CTXImageResult.Image = CType(resources.GetObject("CTXImageResult.Image"), System.Drawing.Image)
        Me.CTXImageResult.Name = "CTXImageResult"
        Me.CTXImageResult.Size = New System.Drawing.Size(159, 22)
        Me.CTXImageResult.Text = "Image Result"
        '
        'LVArquivos
        '
        Me.LVArquivos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LVArquivos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {ColumnHeader1, ColumnHeader2, ColumnHeader3})
        Me.LVArquivos.ContextMenuStrip = Me.CM
        Me.LVArquivos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LVArquivos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVArquivos.ForeColor = System.Drawing.Color.Black
        Me.LVArquivos.FullRowSelect = True
        Me.LVArquivos.GridLines = True
        Me.LVArquivos.Location = New System.Drawing.Point(0, 0)
        Me.LVArquivos.Name = "LVArquivos"
        Me.LVArquivos.Size = New System.Drawing.Size(450, 296)
        Me.LVArquivos.SmallImageList = Me.GList
        Me.LVArquivos.TabIndex = 0
        Me.LVArquivos.UseCompatibleStateImageBehavior = False
        Me.LVArquivos.View = System.Windows.Forms.View.Details
        '
        'CM
        '
        Me.CM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CTXAtualizar, CTXCompartilhar, Me.CTXInformacoes, Me.btnExcluir, Me.btnExcluirTodos})
        Me.CM.Name = "ContextMenuStrip1"
        Me.CM.Size = New System.Drawing.Size(138, 114)
        '
        'CTXAtualizar
        '
        Me.CTXAtualizar.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CTXAtualizar.ForeColor = System.Drawing.Color.Black
        Me.CTXAtualizar.Image = CType(resources.GetObject("CTXAtualizar.Image"), System.Drawing.Image)
        Me.CTXAtualizar.Name = "CTXAtualizar"
        Me.CTXAtualizar.Size = New System.Drawing.Size(152, 22)
        Me.CTXAtualizar.Text = "Update list"
        '
        'CTXInformacoes
        '
        Me.CTXInformacoes.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CTXInformacoes.ForeColor = System.Drawing.Color.Black
        Me.CTXInformacoes.Image = CType(resources.GetObject("CTXInformacoes.Image"), System.Drawing.Image)
        Me.CTXInformacoes.Name = "CTXInformacoes"
        Me.CTXInformacoes.Size = New System.Drawing.Size(152, 22)
        Me.CTXInformacoes.Text = "Information"
        '
        'btnExcluir
        '
        Me.btnExcluir.Image = CType(resources.GetObject("btnExcluir.Image"), System.Drawing.Image)
        Me.btnExcluir.Name = "btnExcluir"
        Me.btnExcluir.Size = New System.Drawing.Size(152, 22)
        Me.btnExcluir.Text = "Delete"
        '
        'btnExcluirTodos
        '
        Me.btnExcluirTodos.Image = CType(resources.GetObject("btnExcluirTodos.Image"), System.Drawing.Image)
        Me.btnExcluirTodos.Name = "btnExcluirTodos"
        Me.btnExcluirTodos.Size = New System.Drawing.Size(152, 22)
        Me.btnExcluirTodos.Text = "Delete All"
        '
        'GList
        '
        Me.GList.ImageStream = CType(resources.GetObject("GList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.GList.TransparentColor = System.Drawing.Color.Transparent
        Me.GList.Images.SetKeyName(0, "26.png")
        Me.GList.Images.SetKeyName(1, "27.png")
        '
        'FrmScanners
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 296)
        Me.Controls.Add(Me.LVArquivos)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmScanners"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Initial Scanners"
        Me.CM.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LVArquivos As System.Windows.Forms.ListView
    Friend WithEvents CM As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CTXAtualizar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CTXInformacoes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GList As System.Windows.Forms.ImageList
    Friend WithEvents btnExcluir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnExcluirTodos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CTXForumBBCode As ToolStripMenuItem
    Friend WithEvents CTXImageResult As ToolStripMenuItem
End Class
