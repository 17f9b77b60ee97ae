<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProxy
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
        Dim ColHeaderT1 As System.Windows.Forms.ColumnHeader
        Dim ColHeaderT2 As System.Windows.Forms.ColumnHeader
        Dim ColHeader As System.Windows.Forms.ColumnHeader
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim TBProxy As System.Windows.Forms.TabPage
        Dim TBProxyList As System.Windows.Forms.TabPage
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmProxy))
        TBProxy = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CKManual = New System.Windows.Forms.RadioButton()
        Me.CKDeteccaoAutomatica = New System.Windows.Forms.RadioButton()
        Me.CKSemProxy = New System.Windows.Forms.RadioButton()
        Me.PManual = New System.Windows.Forms.Panel()
        Me.CKRequerSenha = New System.Windows.Forms.CheckBox()
        Me.txtPorta = New System.Windows.Forms.TextBox()
        Me.PLogin = New System.Windows.Forms.Panel()
        Me.txtSenha = New System.Windows.Forms.TextBox()
        Me.txtUsuario = New System.Windows.Forms.TextBox()
        Me.CBTipodeProxy = New System.Windows.Forms.ComboBox()
        Me.txtServidor = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        TBProxyList = New System.Windows.Forms.TabPage()
        Me.GBackground = New System.Windows.Forms.GroupBox()
        Me.btnBaixar = New System.Windows.Forms.Button()
        Me.CBProtocolo = New System.Windows.Forms.ComboBox()
        Me.CBPais = New System.Windows.Forms.ComboBox()
        Me.LVProxy = New System.Windows.Forms.ListView()
        Me.GFlags = New System.Windows.Forms.ImageList(Me.components)
        Me.GList = New System.Windows.Forms.ImageList(Me.components)
        Me.PsTabControl1 = New ZVirus_Scanner.PSTabControl()
        ColHeaderT1 = New System.Windows.Forms.ColumnHeader()
        ColHeaderT2 = New System.Windows.Forms.ColumnHeader()
        ColHeader = New System.Windows.Forms.ColumnHeader()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        TBProxy.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PManual.SuspendLayout()
        Me.PLogin.SuspendLayout()
        TBProxyList.SuspendLayout()
        Me.GBackground.SuspendLayout()
        Me.PsTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TBProxy
        '
        TBProxy.Controls.Add(Me.GroupBox1)
        TBProxy.ImageIndex = 0
        TBProxy.Location = New System.Drawing.Point(84, 4)
        TBProxy.Name = "TBProxy"
        TBProxy.Padding = New System.Windows.Forms.Padding(3)
        TBProxy.Size = New System.Drawing.Size(375, 308)
        TBProxy.TabIndex = 0
        TBProxy.Text = "Proxy"
        TBProxy.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CKManual)
        Me.GroupBox1.Controls.Add(Me.CKDeteccaoAutomatica)
        Me.GroupBox1.Controls.Add(Me.CKSemProxy)
        Me.GroupBox1.Controls.Add(Me.PManual)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(361, 292)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Proxy Configuration"
        '
        'CKManual
        '
        Me.CKManual.AutoSize = True
        Me.CKManual.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CKManual.Location = New System.Drawing.Point(30, 68)
        Me.CKManual.Name = "CKManual"
        Me.CKManual.Size = New System.Drawing.Size(59, 17)
        Me.CKManual.TabIndex = 0
        Me.CKManual.Text = "Manual"
        Me.CKManual.UseVisualStyleBackColor = True
        '
        'CKDeteccaoAutomatica
        '
        Me.CKDeteccaoAutomatica.AutoSize = True
        Me.CKDeteccaoAutomatica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CKDeteccaoAutomatica.Location = New System.Drawing.Point(30, 49)
        Me.CKDeteccaoAutomatica.Name = "CKDeteccaoAutomatica"
        Me.CKDeteccaoAutomatica.Size = New System.Drawing.Size(108, 17)
        Me.CKDeteccaoAutomatica.TabIndex = 0
        Me.CKDeteccaoAutomatica.Text = "Automatic Detect"
        Me.CKDeteccaoAutomatica.UseVisualStyleBackColor = True
        '
        'CKSemProxy
        '
        Me.CKSemProxy.AutoSize = True
        Me.CKSemProxy.Checked = True
        Me.CKSemProxy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CKSemProxy.Location = New System.Drawing.Point(30, 30)
        Me.CKSemProxy.Name = "CKSemProxy"
        Me.CKSemProxy.Size = New System.Drawing.Size(96, 17)
        Me.CKSemProxy.TabIndex = 0
        Me.CKSemProxy.TabStop = True
        Me.CKSemProxy.Text = "Disabled Proxy"
        Me.CKSemProxy.UseVisualStyleBackColor = True
        '
        'PManual
        '
        Me.PManual.Controls.Add(Me.CKRequerSenha)
        Me.PManual.Controls.Add(Me.txtPorta)
        Me.PManual.Controls.Add(Label1)
        Me.PManual.Controls.Add(Me.PLogin)
        Me.PManual.Controls.Add(Me.CBTipodeProxy)
        Me.PManual.Controls.Add(Me.txtServidor)
        Me.PManual.Controls.Add(Label2)
        Me.PManual.Controls.Add(Me.Label3)
        Me.PManual.Enabled = False
        Me.PManual.Location = New System.Drawing.Point(18, 88)
        Me.PManual.Name = "PManual"
        Me.PManual.Size = New System.Drawing.Size(319, 200)
        Me.PManual.TabIndex = 6
        '
        'CKRequerSenha
        '
        Me.CKRequerSenha.AutoSize = True
        Me.CKRequerSenha.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CKRequerSenha.Location = New System.Drawing.Point(12, 87)
        Me.CKRequerSenha.Name = "CKRequerSenha"
        Me.CKRequerSenha.Size = New System.Drawing.Size(136, 17)
        Me.CKRequerSenha.TabIndex = 2
        Me.CKRequerSenha.Text = "Require Authentication"
        Me.CKRequerSenha.UseVisualStyleBackColor = True
        '
        'txtPorta
        '
        Me.txtPorta.Location = New System.Drawing.Point(241, 60)
        Me.txtPorta.Name = "txtPorta"
        Me.txtPorta.Size = New System.Drawing.Size(70, 21)
        Me.txtPorta.TabIndex = 1
        Me.txtPorta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(10, 4)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(46, 13)
        Label1.TabIndex = 2
        Label1.Text = "Protocol"
        '
        'PLogin
        '
        Me.PLogin.Controls.Add(Me.txtSenha)
        Me.PLogin.Controls.Add(Label4)
        Me.PLogin.Controls.Add(Label5)
        Me.PLogin.Controls.Add(Me.txtUsuario)
        Me.PLogin.Enabled = False
        Me.PLogin.Location = New System.Drawing.Point(7, 105)
        Me.PLogin.Name = "PLogin"
        Me.PLogin.Size = New System.Drawing.Size(232, 90)
        Me.PLogin.TabIndex = 5
        '
        'txtSenha
        '
        Me.txtSenha.Location = New System.Drawing.Point(5, 58)
        Me.txtSenha.Name = "txtSenha"
        Me.txtSenha.Size = New System.Drawing.Size(220, 21)
        Me.txtSenha.TabIndex = 1
        Me.txtSenha.UseSystemPasswordChar = True
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(3, 2)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(59, 13)
        Label4.TabIndex = 2
        Label4.Text = "Username:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(3, 42)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(57, 13)
        Label5.TabIndex = 2
        Label5.Text = "Password:"
        '
        'txtUsuario
        '
        Me.txtUsuario.Location = New System.Drawing.Point(5, 18)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(220, 21)
        Me.txtUsuario.TabIndex = 0
        '
        'CBTipodeProxy
        '
        Me.CBTipodeProxy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBTipodeProxy.ForeColor = System.Drawing.Color.Black
        Me.CBTipodeProxy.FormattingEnabled = True
        Me.CBTipodeProxy.Items.AddRange(New Object() {"HTTP", "HTTPS"})
        Me.CBTipodeProxy.Location = New System.Drawing.Point(12, 20)
        Me.CBTipodeProxy.Name = "CBTipodeProxy"
        Me.CBTipodeProxy.Size = New System.Drawing.Size(86, 21)
        Me.CBTipodeProxy.TabIndex = 1
        '
        'txtServidor
        '
        Me.txtServidor.Location = New System.Drawing.Point(12, 60)
        Me.txtServidor.Name = "txtServidor"
        Me.txtServidor.Size = New System.Drawing.Size(220, 21)
        Me.txtServidor.TabIndex = 0
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(10, 44)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(43, 13)
        Label2.TabIndex = 2
        Label2.Text = "Server:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(232, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = ":"
        '
        'TBProxyList
        '
        TBProxyList.Controls.Add(Me.GBackground)
        TBProxyList.ImageIndex = 1
        TBProxyList.Location = New System.Drawing.Point(84, 4)
        TBProxyList.Name = "TBProxyList"
        TBProxyList.Padding = New System.Windows.Forms.Padding(3)
        TBProxyList.Size = New System.Drawing.Size(375, 308)
        TBProxyList.TabIndex = 1
        TBProxyList.Text = "Free Proxy"
        TBProxyList.UseVisualStyleBackColor = True
        '
        'GBackground
        '
        Me.GBackground.Controls.Add(Me.btnBaixar)
        Me.GBackground.Controls.Add(Label7)
        Me.GBackground.Controls.Add(Label6)
        Me.GBackground.Controls.Add(Me.CBProtocolo)
        Me.GBackground.Controls.Add(Me.CBPais)
        Me.GBackground.Controls.Add(Me.LVProxy)
        Me.GBackground.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBackground.Location = New System.Drawing.Point(7, 8)
        Me.GBackground.Name = "GBackground"
        Me.GBackground.Size = New System.Drawing.Size(361, 292)
        Me.GBackground.TabIndex = 1
        Me.GBackground.TabStop = False
        Me.GBackground.Text = "Free Proxy Lists"
        '
        'btnBaixar
        '
        Me.btnBaixar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBaixar.Location = New System.Drawing.Point(245, 32)
        Me.btnBaixar.Name = "btnBaixar"
        Me.btnBaixar.Size = New System.Drawing.Size(110, 23)
        Me.btnBaixar.TabIndex = 3
        Me.btnBaixar.Text = "Download"
        Me.btnBaixar.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(137, 17)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(46, 13)
        Label7.TabIndex = 2
        Label7.Text = "Protocol"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(4, 17)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(46, 13)
        Label6.TabIndex = 2
        Label6.Text = "Country"
        '
        'CBProtocolo
        '
        Me.CBProtocolo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBProtocolo.FormattingEnabled = True
        Me.CBProtocolo.Items.AddRange(New Object() {"Todos", "HTTP", "HTTPS"})
        Me.CBProtocolo.Location = New System.Drawing.Point(139, 33)
        Me.CBProtocolo.Name = "CBProtocolo"
        Me.CBProtocolo.Size = New System.Drawing.Size(100, 21)
        Me.CBProtocolo.TabIndex = 1
        '
        'CBPais
        '
        Me.CBPais.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBPais.DropDownWidth = 150
        Me.CBPais.FormattingEnabled = True
        Me.CBPais.Items.AddRange(New Object() {"Todos", "Angola", "Argentina", "Australia", "Bangladesh", "Belarus", "Brazil", "Cambodia", "Cameroon", "Croatia", "Czech Republic", "Ecuador", "France", "Germany", "Hong Kong", "Iceland", "India", "Indonesia", "Iran, Islamic Republic of", "Ireland", "Italy", "Japan", "Korea, Republic of", "Kyrgyzstan", "Latvia", "Lithuania", "Macau", "Malaysia", "Mali", "Mexico", "Mongolia", "Mozambique", "Nepal", "Netherlands", "Nigeria", "Pakistan", "Paraguay", "Peru", "Philippines", "Poland", "Russian Federation", "Serbia", "Seychelles", "Singapore", "Slovakia", "South Africa", "Spain", "Sweden", "Taiwan", "Thailand", "United Kingdom", "United States", "Venezuela", "Yemen"})
        Me.CBPais.Location = New System.Drawing.Point(6, 33)
        Me.CBPais.Name = "CBPais"
        Me.CBPais.Size = New System.Drawing.Size(127, 21)
        Me.CBPais.TabIndex = 1
        '
        'LVProxy
        '
        Me.LVProxy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LVProxy.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {ColHeaderT1, ColHeaderT2, ColHeader})
        Me.LVProxy.ForeColor = System.Drawing.Color.Black
        Me.LVProxy.FullRowSelect = True
        Me.LVProxy.GridLines = True
        Me.LVProxy.Location = New System.Drawing.Point(6, 57)
        Me.LVProxy.Name = "LVProxy"
        Me.LVProxy.Size = New System.Drawing.Size(349, 229)
        Me.LVProxy.SmallImageList = Me.GFlags
        Me.LVProxy.TabIndex = 0
        Me.LVProxy.UseCompatibleStateImageBehavior = False
        Me.LVProxy.View = System.Windows.Forms.View.Details
        '
        'ColHeaderT1
        '
        ColHeaderT1.Text = "IP/Port"
        ColHeaderT1.Width = 140
        '
        'ColHeaderT2
        '
        ColHeaderT2.Text = "Country"
        ColHeaderT2.Width = 80
        '
        'ColHeader
        '
        ColHeader.Text = "Protocol"
        ColHeader.Width = 110
        '
        'GFlags
        '
        Me.GFlags.ImageStream = CType(resources.GetObject("GFlags.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.GFlags.TransparentColor = System.Drawing.Color.Transparent
        Me.GFlags.Images.SetKeyName(0, "Angola.png")
        Me.GFlags.Images.SetKeyName(1, "Argentina.png")
        Me.GFlags.Images.SetKeyName(2, "Australia.png")
        Me.GFlags.Images.SetKeyName(3, "Bangladesh.png")
        Me.GFlags.Images.SetKeyName(4, "Belarus.png")
        Me.GFlags.Images.SetKeyName(5, "Brazil.png")
        Me.GFlags.Images.SetKeyName(6, "Cambodia.png")
        Me.GFlags.Images.SetKeyName(7, "Cameroon.png")
        Me.GFlags.Images.SetKeyName(8, "Croatia.png")
        Me.GFlags.Images.SetKeyName(9, "Czech Republic.png")
        Me.GFlags.Images.SetKeyName(10, "Ecuador.png")
        Me.GFlags.Images.SetKeyName(11, "France.png")
        Me.GFlags.Images.SetKeyName(12, "Germany.png")
        Me.GFlags.Images.SetKeyName(13, "Hong Kong.png")
        Me.GFlags.Images.SetKeyName(14, "Iceland.png")
        Me.GFlags.Images.SetKeyName(15, "India.png")
        Me.GFlags.Images.SetKeyName(16, "Indonesia.png")
        Me.GFlags.Images.SetKeyName(17, "Ireland.png")
        Me.GFlags.Images.SetKeyName(18, "Italy.png")
        Me.GFlags.Images.SetKeyName(19, "Japan.png")
        Me.GFlags.Images.SetKeyName(20, "Kyrgyzstan.png")
        Me.GFlags.Images.SetKeyName(21, "Latvia.png")
        Me.GFlags.Images.SetKeyName(22, "Lithuania.png")
        Me.GFlags.Images.SetKeyName(23, "Malaysia.png")
        Me.GFlags.Images.SetKeyName(24, "Mali.png")
        Me.GFlags.Images.SetKeyName(25, "Mexico.png")
        Me.GFlags.Images.SetKeyName(26, "Mongolia.png")
        Me.GFlags.Images.SetKeyName(27, "Mozambique.png")
        Me.GFlags.Images.SetKeyName(28, "Nepal.png")
        Me.GFlags.Images.SetKeyName(29, "Netherlands.png")
        Me.GFlags.Images.SetKeyName(30, "Nigeria.png")
        Me.GFlags.Images.SetKeyName(31, "Pakistan.png")
        Me.GFlags.Images.SetKeyName(32, "Paraguay.png")
        Me.GFlags.Images.SetKeyName(33, "Peru.png")
        Me.GFlags.Images.SetKeyName(34, "Philippines.png")
        Me.GFlags.Images.SetKeyName(35, "Poland.png")
        Me.GFlags.Images.SetKeyName(36, "Russian Federation.png")
        Me.GFlags.Images.SetKeyName(37, "Seychelles.png")
        Me.GFlags.Images.SetKeyName(38, "Singapore.png")
        Me.GFlags.Images.SetKeyName(39, "Slovakia.png")
        Me.GFlags.Images.SetKeyName(40, "South Africa.png")
        Me.GFlags.Images.SetKeyName(41, "Spain.png")
        Me.GFlags.Images.SetKeyName(42, "Sweden.png")
        Me.GFlags.Images.SetKeyName(43, "Taiwan.png")
        Me.GFlags.Images.SetKeyName(44, "Thailand.png")
        Me.GFlags.Images.SetKeyName(45, "United Kingdom.png")
        Me.GFlags.Images.SetKeyName(46, "Venezuela.png")
        Me.GFlags.Images.SetKeyName(47, "Yemen.png")
        Me.GFlags.Images.SetKeyName(48, "Serbia.png")
        Me.GFlags.Images.SetKeyName(49, "United States.png")
        Me.GFlags.Images.SetKeyName(50, "Costa Rica.png")
        Me.GFlags.Images.SetKeyName(51, "Romania.png")
        Me.GFlags.Images.SetKeyName(52, "Macau.png")
        Me.GFlags.Images.SetKeyName(53, "Chile.png")
        Me.GFlags.Images.SetKeyName(54, "Somalia.png")
        Me.GFlags.Images.SetKeyName(55, "Bulgaria.png")
        Me.GFlags.Images.SetKeyName(56, "Iran, Islamic Republic of.png")
        Me.GFlags.Images.SetKeyName(57, "Korea, Republic of.png")
        '
        'GList
        '
        Me.GList.ImageStream = CType(resources.GetObject("GList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.GList.TransparentColor = System.Drawing.Color.Transparent
        Me.GList.Images.SetKeyName(0, "30.png")
        Me.GList.Images.SetKeyName(1, "31.png")
        '
        'PsTabControl1
        '
        Me.PsTabControl1.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.PsTabControl1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.PsTabControl1.Controls.Add(TBProxy)
        Me.PsTabControl1.Controls.Add(TBProxyList)
        Me.PsTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PsTabControl1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PsTabControl1.ImageList = Me.GList
        Me.PsTabControl1.ImageSize = New System.Drawing.Size(35, 35)
        Me.PsTabControl1.ItemSize = New System.Drawing.Size(60, 80)
        Me.PsTabControl1.LineColor = System.Drawing.Color.Silver
        Me.PsTabControl1.LineLeftWidth = 3
        Me.PsTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.PsTabControl1.Multiline = True
        Me.PsTabControl1.Name = "PsTabControl1"
        Me.PsTabControl1.SelectedColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PsTabControl1.SelectedIndex = 0
        Me.PsTabControl1.Size = New System.Drawing.Size(463, 316)
        Me.PsTabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.PsTabControl1.TabIndex = 0
        Me.PsTabControl1.UnSelectedColor = System.Drawing.Color.Silver
        '
        'FrmProxy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 316)
        Me.Controls.Add(Me.PsTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmProxy"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configure Proxy"
        TBProxy.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PManual.ResumeLayout(False)
        Me.PManual.PerformLayout()
        Me.PLogin.ResumeLayout(False)
        Me.PLogin.PerformLayout()
        TBProxyList.ResumeLayout(False)
        Me.GBackground.ResumeLayout(False)
        Me.GBackground.PerformLayout()
        Me.PsTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PsTabControl1 As PSTabControl
    Friend WithEvents GList As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CKDeteccaoAutomatica As System.Windows.Forms.RadioButton
    Friend WithEvents CKSemProxy As System.Windows.Forms.RadioButton
    Friend WithEvents CKManual As System.Windows.Forms.RadioButton
    Friend WithEvents CBTipodeProxy As System.Windows.Forms.ComboBox
    Friend WithEvents txtServidor As System.Windows.Forms.TextBox
    Friend WithEvents txtPorta As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CKRequerSenha As System.Windows.Forms.CheckBox
    Friend WithEvents txtSenha As System.Windows.Forms.TextBox
    Friend WithEvents txtUsuario As System.Windows.Forms.TextBox
    Friend WithEvents PLogin As System.Windows.Forms.Panel
    Friend WithEvents PManual As System.Windows.Forms.Panel
    Friend WithEvents GBackground As System.Windows.Forms.GroupBox
    Friend WithEvents LVProxy As System.Windows.Forms.ListView
    Friend WithEvents GFlags As System.Windows.Forms.ImageList
    Friend WithEvents CBPais As System.Windows.Forms.ComboBox
    Friend WithEvents CBProtocolo As System.Windows.Forms.ComboBox
    Friend WithEvents btnBaixar As System.Windows.Forms.Button
End Class
