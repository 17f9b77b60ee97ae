<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmScanInfo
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
        Dim ColumnHeader4 As System.Windows.Forms.ColumnHeader
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmScanInfo))
        ListViewItem1 = New System.Windows.Forms.ListViewItem(New System.Windows.Forms.ListViewItem.ListViewSubItem() {New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "BB-Code"), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "", System.Drawing.Color.FromArgb(85, 150, 206), System.Drawing.Color.White, New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))}, 34)
        ListViewItem2 = New System.Windows.Forms.ListViewItem(New System.Windows.Forms.ListViewItem.ListViewSubItem() {New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "Image"), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "", System.Drawing.Color.FromArgb(85, 150, 206), System.Drawing.Color.White, New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))}, 35)
        ListViewItem3 = New System.Windows.Forms.ListViewItem(New String() {"Nome", " "}, 36)
        ListViewItem4 = New System.Windows.Forms.ListViewItem(New String() {"Tamanho", " "}, 37)
        ListViewItem5 = New System.Windows.Forms.ListViewItem(New String() {"MD5", " "}, 38)
        ListViewItem6 = New System.Windows.Forms.ListViewItem(New String() {"SHA1", " "}, 39)
        ListViewItem7 = New System.Windows.Forms.ListViewItem(New String() {"Resultado", " "}, 40)
        ListViewItem8 = New System.Windows.Forms.ListViewItem(New String() {"Data/Hora", " "}, 41)
        ListViewItem9 = New System.Windows.Forms.ListViewItem(New System.Windows.Forms.ListViewItem.ListViewSubItem() {New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "URL"), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "", System.Drawing.Color.FromArgb(85, 150, 206), System.Drawing.Color.White, New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))}, 42)
        ListViewItem10 = New System.Windows.Forms.ListViewItem(New String() {"Status", " "}, 43)
        Me.GList = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LVInformacoes = New System.Windows.Forms.ListView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LVResultado = New System.Windows.Forms.ListView()
        ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColumnHeader1
        '
        ColumnHeader1.Text = "Nome"
        ColumnHeader1.Width = 78
        '
        'ColumnHeader2
        '
        ColumnHeader2.Text = "Status"
        ColumnHeader2.Width = 228
        '
        'ColumnHeader3
        '
        ColumnHeader3.Text = "Antivirus Engine"
        ColumnHeader3.Width = 160
        '
        'ColumnHeader4
        '
        ColumnHeader4.Text = "Detection"
        ColumnHeader4.Width = 160
        '
        'GList
        '
        Me.GList.ImageStream = CType(resources.GetObject("GList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.GList.TransparentColor = System.Drawing.Color.Transparent
        Me.GList.Images.SetKeyName(0, "Ad-Aware.png")
        Me.GList.Images.SetKeyName(1, "AntiVir(Avira).png")
        Me.GList.Images.SetKeyName(2, "A-Squared.png")
        Me.GList.Images.SetKeyName(3, "Avast.png")
        Me.GList.Images.SetKeyName(4, "AVGFree.png")
        Me.GList.Images.SetKeyName(5, "BitDefender.png")
        Me.GList.Images.SetKeyName(6, "BullGuard.png")
        Me.GList.Images.SetKeyName(7, "ClamAntivirus.png")
        Me.GList.Images.SetKeyName(8, "COMODO.png")
        Me.GList.Images.SetKeyName(9, "Dr.Web.png")
        Me.GList.Images.SetKeyName(10, "ESETNOD32.png")
        Me.GList.Images.SetKeyName(11, "eTrust-Vet.png")
        Me.GList.Images.SetKeyName(12, "Forticlient.png")
        Me.GList.Images.SetKeyName(13, "F-PROT.png")
        Me.GList.Images.SetKeyName(14, "F-Secure.png")
        Me.GList.Images.SetKeyName(15, "GData.png")
        Me.GList.Images.SetKeyName(16, "IKARUSSecurity.png")
        Me.GList.Images.SetKeyName(17, "K7Ultimate.png")
        Me.GList.Images.SetKeyName(18, "Kaspersky.png")
        Me.GList.Images.SetKeyName(19, "McAfee.png")
        Me.GList.Images.SetKeyName(20, "MSSecurityEss..png")
        Me.GList.Images.SetKeyName(21, "NANO.png")
        Me.GList.Images.SetKeyName(22, "Norman.png")
        Me.GList.Images.SetKeyName(23, "Norton.png")
        Me.GList.Images.SetKeyName(24, "PandaCMD.png")
        Me.GList.Images.SetKeyName(25, "PandaSecurity.png")
        Me.GList.Images.SetKeyName(26, "QuickHealAntivirus.png")
        Me.GList.Images.SetKeyName(27, "SoloAntivirus.png")
        Me.GList.Images.SetKeyName(28, "Sophos.png")
        Me.GList.Images.SetKeyName(29, "SUPERAntiSpyware.png")
        Me.GList.Images.SetKeyName(30, "TrendMicro.png")
        Me.GList.Images.SetKeyName(31, "TwisterAntivirus.png")
        Me.GList.Images.SetKeyName(32, "VBA32.png")
        Me.GList.Images.SetKeyName(33, "VIPRE.png")
        Me.GList.Images.SetKeyName(34, "01.png")
        Me.GList.Images.SetKeyName(35, "02.png")
        Me.GList.Images.SetKeyName(36, "03.png")
        Me.GList.Images.SetKeyName(37, "04.png")
        Me.GList.Images.SetKeyName(38, "05.png")
        Me.GList.Images.SetKeyName(39, "06.png")
        Me.GList.Images.SetKeyName(40, "07.png")
        Me.GList.Images.SetKeyName(41, "08.png")
        Me.GList.Images.SetKeyName(42, "09.png")
        Me.GList.Images.SetKeyName(43, "10.png")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LVInformacoes)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GroupBox3.Location = New System.Drawing.Point(356, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(319, 193)
        Me.GroupBox3.TabIndex = 29
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Scan Information (Digitized in current session)"
        '
        'LVInformacoes
        '
        Me.LVInformacoes.AllowDrop = True
        Me.LVInformacoes.BackColor = System.Drawing.Color.White
        Me.LVInformacoes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LVInformacoes.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {ColumnHeader1, ColumnHeader2})
        Me.LVInformacoes.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVInformacoes.ForeColor = System.Drawing.Color.Black
        Me.LVInformacoes.FullRowSelect = True
        Me.LVInformacoes.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        ListViewItem1.UseItemStyleForSubItems = False
        ListViewItem2.UseItemStyleForSubItems = False
        ListViewItem9.UseItemStyleForSubItems = False
        ListViewItem10.UseItemStyleForSubItems = False
        Me.LVInformacoes.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10})
        Me.LVInformacoes.Location = New System.Drawing.Point(6, 18)
        Me.LVInformacoes.Name = "LVInformacoes"
        Me.LVInformacoes.ShowItemToolTips = True
        Me.LVInformacoes.Size = New System.Drawing.Size(306, 172)
        Me.LVInformacoes.SmallImageList = Me.GList
        Me.LVInformacoes.TabIndex = 6
        Me.LVInformacoes.UseCompatibleStateImageBehavior = False
        Me.LVInformacoes.View = System.Windows.Forms.View.Details
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LVResultado)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(350, 387)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Scan Result"
        '
        'LVResultado
        '
        Me.LVResultado.BackColor = System.Drawing.Color.White
        Me.LVResultado.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LVResultado.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {ColumnHeader3, ColumnHeader4})
        Me.LVResultado.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVResultado.ForeColor = System.Drawing.Color.Black
        Me.LVResultado.FullRowSelect = True
        Me.LVResultado.Location = New System.Drawing.Point(6, 15)
        Me.LVResultado.Name = "LVResultado"
        Me.LVResultado.ShowItemToolTips = True
        Me.LVResultado.Size = New System.Drawing.Size(338, 366)
        Me.LVResultado.SmallImageList = Me.GList
        Me.LVResultado.TabIndex = 4
        Me.LVResultado.UseCompatibleStateImageBehavior = False
        Me.LVResultado.View = System.Windows.Forms.View.Details
        '
        'FrmScanInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(679, 394)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmScanInfo"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informações"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GList As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LVInformacoes As System.Windows.Forms.ListView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LVResultado As System.Windows.Forms.ListView


End Class
