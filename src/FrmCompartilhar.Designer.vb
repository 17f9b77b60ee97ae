<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCompartilhar
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Panel1 As System.Windows.Forms.Panel
        Dim Panel2 As System.Windows.Forms.Panel
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCompartilhar))
        Me.lblStatusBBCode = New System.Windows.Forms.Label()
        Me.btnSalvarBBCode = New System.Windows.Forms.Button()
        Me.btnCopiarBBCode = New System.Windows.Forms.Button()
        Me.lblStatusImage = New System.Windows.Forms.Label()
        Me.btnSalvarImage = New System.Windows.Forms.Button()
        Me.btnCopiarImage = New System.Windows.Forms.Button()
        Me.GList = New System.Windows.Forms.ImageList(Me.components)
        Me.TBInfo = New ZVirus_Scanner.PSTabControl()
        Me.TBBCode = New System.Windows.Forms.TabPage()
        Me.PCarregandoBBCode = New System.Windows.Forms.PictureBox()
        Me.txtBBCode = New System.Windows.Forms.TextBox()
        Me.TBImage = New System.Windows.Forms.TabPage()
        Me.PCarregandoImage = New System.Windows.Forms.PictureBox()
        Me.PImage = New System.Windows.Forms.PictureBox()
        Panel1 = New System.Windows.Forms.Panel()
        Panel2 = New System.Windows.Forms.Panel()
        Panel1.SuspendLayout()
        Panel2.SuspendLayout()
        Me.TBInfo.SuspendLayout()
        Me.TBBCode.SuspendLayout()
        CType(Me.PCarregandoBBCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBImage.SuspendLayout()
        CType(Me.PCarregandoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Panel1.Controls.Add(Me.lblStatusBBCode)
        Panel1.Controls.Add(Me.btnSalvarBBCode)
        Panel1.Controls.Add(Me.btnCopiarBBCode)
        Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Panel1.Location = New System.Drawing.Point(3, 292)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(435, 29)
        Panel1.TabIndex = 0
        '
        'lblStatusBBCode
        '
        Me.lblStatusBBCode.AutoEllipsis = True
        Me.lblStatusBBCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusBBCode.Location = New System.Drawing.Point(157, 8)
        Me.lblStatusBBCode.Name = "lblStatusBBCode"
        Me.lblStatusBBCode.Size = New System.Drawing.Size(273, 13)
        Me.lblStatusBBCode.TabIndex = 1
        Me.lblStatusBBCode.Text = " "
        '
        'btnSalvarBBCode
        '
        Me.btnSalvarBBCode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSalvarBBCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalvarBBCode.Location = New System.Drawing.Point(81, 3)
        Me.btnSalvarBBCode.Name = "btnSalvarBBCode"
        Me.btnSalvarBBCode.Size = New System.Drawing.Size(75, 23)
        Me.btnSalvarBBCode.TabIndex = 1
        Me.btnSalvarBBCode.Text = "Save"
        Me.btnSalvarBBCode.UseVisualStyleBackColor = True
        '
        'btnCopiarBBCode
        '
        Me.btnCopiarBBCode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopiarBBCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopiarBBCode.Location = New System.Drawing.Point(3, 3)
        Me.btnCopiarBBCode.Name = "btnCopiarBBCode"
        Me.btnCopiarBBCode.Size = New System.Drawing.Size(75, 23)
        Me.btnCopiarBBCode.TabIndex = 0
        Me.btnCopiarBBCode.Text = "Copy"
        Me.btnCopiarBBCode.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Panel2.Controls.Add(Me.lblStatusImage)
        Panel2.Controls.Add(Me.btnSalvarImage)
        Panel2.Controls.Add(Me.btnCopiarImage)
        Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Panel2.Location = New System.Drawing.Point(3, 292)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(435, 29)
        Panel2.TabIndex = 2
        '
        'lblStatusImage
        '
        Me.lblStatusImage.AutoEllipsis = True
        Me.lblStatusImage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusImage.Location = New System.Drawing.Point(157, 8)
        Me.lblStatusImage.Name = "lblStatusImage"
        Me.lblStatusImage.Size = New System.Drawing.Size(273, 13)
        Me.lblStatusImage.TabIndex = 2
        Me.lblStatusImage.Text = "Download Image"
        '
        'btnSalvarImage
        '
        Me.btnSalvarImage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSalvarImage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalvarImage.Location = New System.Drawing.Point(81, 3)
        Me.btnSalvarImage.Name = "btnSalvarImage"
        Me.btnSalvarImage.Size = New System.Drawing.Size(75, 23)
        Me.btnSalvarImage.TabIndex = 1
        Me.btnSalvarImage.Text = "Save"
        Me.btnSalvarImage.UseVisualStyleBackColor = True
        '
        'btnCopiarImage
        '
        Me.btnCopiarImage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopiarImage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopiarImage.Location = New System.Drawing.Point(3, 3)
        Me.btnCopiarImage.Name = "btnCopiarImage"
        Me.btnCopiarImage.Size = New System.Drawing.Size(75, 23)
        Me.btnCopiarImage.TabIndex = 0
        Me.btnCopiarImage.Text = "Copy"
        Me.btnCopiarImage.UseVisualStyleBackColor = True
        '
        'GList
        '
        Me.GList.ImageStream = CType(resources.GetObject("GList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.GList.TransparentColor = System.Drawing.Color.Transparent
        Me.GList.Images.SetKeyName(0, "28.png")
        Me.GList.Images.SetKeyName(1, "29.png")
        '
        'TBInfo
        '
        Me.TBInfo.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.TBInfo.BackgroundColor = System.Drawing.SystemColors.Control
        Me.TBInfo.Controls.Add(Me.TBBCode)
        Me.TBInfo.Controls.Add(Me.TBImage)
        Me.TBInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBInfo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBInfo.ImageList = Me.GList
        Me.TBInfo.ImageSize = New System.Drawing.Size(35, 35)
        Me.TBInfo.ItemSize = New System.Drawing.Size(60, 80)
        Me.TBInfo.LineColor = System.Drawing.Color.Silver
        Me.TBInfo.LineLeftWidth = 3
        Me.TBInfo.Location = New System.Drawing.Point(0, 0)
        Me.TBInfo.Multiline = True
        Me.TBInfo.Name = "TBInfo"
        Me.TBInfo.SelectedColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBInfo.SelectedIndex = 0
        Me.TBInfo.Size = New System.Drawing.Size(529, 332)
        Me.TBInfo.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TBInfo.TabIndex = 0
        Me.TBInfo.UnSelectedColor = System.Drawing.Color.Silver
        '
        'TBBCode
        '
        Me.TBBCode.Controls.Add(Me.PCarregandoBBCode)
        Me.TBBCode.Controls.Add(Me.txtBBCode)
        Me.TBBCode.Controls.Add(Panel1)
        Me.TBBCode.ImageIndex = 0
        Me.TBBCode.Location = New System.Drawing.Point(84, 4)
        Me.TBBCode.Name = "TBBCode"
        Me.TBBCode.Padding = New System.Windows.Forms.Padding(3)
        Me.TBBCode.Size = New System.Drawing.Size(441, 324)
        Me.TBBCode.TabIndex = 0
        Me.TBBCode.Text = "BB-Code"
        Me.TBBCode.UseVisualStyleBackColor = True
        '
        'PCarregandoBBCode
        '
        Me.PCarregandoBBCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCarregandoBBCode.Image = CType(resources.GetObject("PCarregandoBBCode.Image"), System.Drawing.Image)
        Me.PCarregandoBBCode.Location = New System.Drawing.Point(3, 3)
        Me.PCarregandoBBCode.Name = "PCarregandoBBCode"
        Me.PCarregandoBBCode.Size = New System.Drawing.Size(435, 289)
        Me.PCarregandoBBCode.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PCarregandoBBCode.TabIndex = 2
        Me.PCarregandoBBCode.TabStop = False
        '
        'txtBBCode
        '
        Me.txtBBCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBBCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBBCode.ForeColor = System.Drawing.Color.Black
        Me.txtBBCode.Location = New System.Drawing.Point(3, 3)
        Me.txtBBCode.Multiline = True
        Me.txtBBCode.Name = "txtBBCode"
        Me.txtBBCode.ReadOnly = True
        Me.txtBBCode.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBBCode.Size = New System.Drawing.Size(435, 289)
        Me.txtBBCode.TabIndex = 1
        Me.txtBBCode.TabStop = False
        '
        'TBImage
        '
        Me.TBImage.Controls.Add(Me.PCarregandoImage)
        Me.TBImage.Controls.Add(Me.PImage)
        Me.TBImage.Controls.Add(Panel2)
        Me.TBImage.ImageIndex = 1
        Me.TBImage.Location = New System.Drawing.Point(84, 4)
        Me.TBImage.Name = "TBImage"
        Me.TBImage.Padding = New System.Windows.Forms.Padding(3)
        Me.TBImage.Size = New System.Drawing.Size(441, 324)
        Me.TBImage.TabIndex = 1
        Me.TBImage.Text = "Image"
        Me.TBImage.UseVisualStyleBackColor = True
        '
        'PCarregandoImage
        '
        Me.PCarregandoImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCarregandoImage.Image = CType(resources.GetObject("PCarregandoImage.Image"), System.Drawing.Image)
        Me.PCarregandoImage.Location = New System.Drawing.Point(3, 3)
        Me.PCarregandoImage.Name = "PCarregandoImage"
        Me.PCarregandoImage.Size = New System.Drawing.Size(435, 289)
        Me.PCarregandoImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PCarregandoImage.TabIndex = 4
        Me.PCarregandoImage.TabStop = False
        '
        'PImage
        '
        Me.PImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PImage.Location = New System.Drawing.Point(3, 3)
        Me.PImage.Name = "PImage"
        Me.PImage.Size = New System.Drawing.Size(435, 289)
        Me.PImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PImage.TabIndex = 3
        Me.PImage.TabStop = False
        '
        'FrmCompartilhar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(529, 332)
        Me.Controls.Add(Me.TBInfo)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmCompartilhar"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BB-Code / Image Share"
        Panel1.ResumeLayout(False)
        Panel2.ResumeLayout(False)
        Me.TBInfo.ResumeLayout(False)
        Me.TBBCode.ResumeLayout(False)
        Me.TBBCode.PerformLayout()
        CType(Me.PCarregandoBBCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBImage.ResumeLayout(False)
        CType(Me.PCarregandoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TBInfo As ZVirus_Scanner.PSTabControl
    Friend WithEvents TBBCode As System.Windows.Forms.TabPage
    Friend WithEvents TBImage As System.Windows.Forms.TabPage
    Friend WithEvents btnCopiarBBCode As System.Windows.Forms.Button
    Friend WithEvents btnSalvarBBCode As System.Windows.Forms.Button
    Friend WithEvents txtBBCode As System.Windows.Forms.TextBox
    Friend WithEvents btnSalvarImage As System.Windows.Forms.Button
    Friend WithEvents btnCopiarImage As System.Windows.Forms.Button
    Friend WithEvents PCarregandoBBCode As System.Windows.Forms.PictureBox
    Friend WithEvents PCarregandoImage As System.Windows.Forms.PictureBox
    Friend WithEvents PImage As System.Windows.Forms.PictureBox
    Friend WithEvents lblStatusBBCode As System.Windows.Forms.Label
    Friend WithEvents lblStatusImage As System.Windows.Forms.Label
    Friend WithEvents GList As System.Windows.Forms.ImageList
End Class
