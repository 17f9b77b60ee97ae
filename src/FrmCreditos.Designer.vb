<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCreditos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCreditos))
        Me.LBpscan = New System.Windows.Forms.LinkLabel()
        Me.lbNome = New System.Windows.Forms.LinkLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PBlogger = New System.Windows.Forms.PictureBox()
        Me.PBYoutube = New System.Windows.Forms.PictureBox()
        Me.PBFacebook = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PBlogger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBYoutube, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBFacebook, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LBpscan
        '
        Me.LBpscan.AutoSize = True
        Me.LBpscan.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBpscan.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBpscan.Location = New System.Drawing.Point(21, 174)
        Me.LBpscan.Name = "LBpscan"
        Me.LBpscan.Size = New System.Drawing.Size(63, 15)
        Me.LBpscan.TabIndex = 47
        Me.LBpscan.TabStop = True
        Me.LBpscan.Text = "scan-site.example"
        '
        'lbNome
        '
        Me.lbNome.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbNome.AutoSize = True
        Me.lbNome.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbNome.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbNome.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbNome.Location = New System.Drawing.Point(208, 70)
        Me.lbNome.Name = "lbNome"
        Me.lbNome.Size = New System.Drawing.Size(105, 15)
        Me.lbNome.TabIndex = 45
        Me.lbNome.TabStop = True
        Me.lbNome.Text = "Autor Exemplo"
        Me.lbNome.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Brown
        Me.Label7.Location = New System.Drawing.Point(181, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 38)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "»"
        '
        'PBlogger
        '
        Me.PBlogger.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBlogger.Image = CType(resources.GetObject("PBlogger.Image"), System.Drawing.Image)
        Me.PBlogger.Location = New System.Drawing.Point(321, 107)
        Me.PBlogger.Name = "PBlogger"
        Me.PBlogger.Size = New System.Drawing.Size(64, 64)
        Me.PBlogger.TabIndex = 44
        Me.PBlogger.TabStop = False
        '
        'PBYoutube
        '
        Me.PBYoutube.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBYoutube.Image = CType(resources.GetObject("PBYoutube.Image"), System.Drawing.Image)
        Me.PBYoutube.Location = New System.Drawing.Point(251, 107)
        Me.PBYoutube.Name = "PBYoutube"
        Me.PBYoutube.Size = New System.Drawing.Size(64, 64)
        Me.PBYoutube.TabIndex = 43
        Me.PBYoutube.TabStop = False
        '
        'PBFacebook
        '
        Me.PBFacebook.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBFacebook.Image = CType(resources.GetObject("PBFacebook.Image"), System.Drawing.Image)
        Me.PBFacebook.Location = New System.Drawing.Point(181, 107)
        Me.PBFacebook.Name = "PBFacebook"
        Me.PBFacebook.Size = New System.Drawing.Size(64, 64)
        Me.PBFacebook.TabIndex = 42
        Me.PBFacebook.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(23, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(152, 152)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 41
        Me.PictureBox1.TabStop = False
        '
        'FrmCreditos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(407, 208)
        Me.Controls.Add(Me.LBpscan)
        Me.Controls.Add(Me.lbNome)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PBlogger)
        Me.Controls.Add(Me.PBYoutube)
        Me.Controls.Add(Me.PBFacebook)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCreditos"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informações"
        CType(Me.PBlogger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBYoutube, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBFacebook, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LBpscan As System.Windows.Forms.LinkLabel
    Friend WithEvents lbNome As System.Windows.Forms.LinkLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PBlogger As System.Windows.Forms.PictureBox
    Friend WithEvents PBYoutube As System.Windows.Forms.PictureBox
    Friend WithEvents PBFacebook As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
