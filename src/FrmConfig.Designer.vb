<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfig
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
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("AVGFree", "AVGFree.png")
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Avast", "Avast.png")
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("AntiVir(Avira)", "AntiVir(Avira).png")
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("BitDefender", "BitDefender.png")
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("ClamAntivirus", "ClamAntivirus.png")
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("COMODO", "COMODO.png")
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Dr.Web", "Dr.Web.png")
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("eTrust-Vet", "eTrust-Vet.png")
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("F-PROT", "F-PROT.png")
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("F-Secure", "F-Secure.png")
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("GData", "GData.png")
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("IKARUSSecurity", "IKARUSSecurity.png")
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Kaspersky", "Kaspersky.png")
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("McAfee", "McAfee.png")
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("MSSecurityEss.", "MSSecurityEss..png")
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("ESETNOD32", "ESETNOD32.png")
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Norman", "Norman.png")
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("PandaSecurity", "PandaSecurity.png")
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("A-Squared", "A-Squared.png")
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("QuickHealAntivirus", "QuickHealAntivirus.png")
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("SoloAntivirus", "SoloAntivirus.png")
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Sophos", "Sophos.png")
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("TrendMicro", "TrendMicro.png")
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("VBA32", "VBA32.png")
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Ad-Aware", "Ad-Aware.png")
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("BullGuard", "BullGuard.png")
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Forticlient", "Forticlient.png")
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("K7Ultimate", "K7Ultimate.png")
        Dim ListViewItem29 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("NANO", "NANO.png")
        Dim ListViewItem30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("PandaCMD", "PandaCMD.png")
        Dim ListViewItem31 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("VIPRE", "VIPRE.png")
        Dim ListViewItem32 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("SUPERAntiSpyware", "SUPERAntiSpyware.png")
        Dim ListViewItem33 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("TwisterAntivirus", "TwisterAntivirus.png")
        Dim ListViewItem34 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Norton", "Norton.png")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConfig))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CKSelecionarTodos = New System.Windows.Forms.CheckBox()
        Me.btnSalvar = New System.Windows.Forms.Button()
        Me.LVAntVirus = New System.Windows.Forms.ListView()
        Me.GList = New System.Windows.Forms.ImageList(Me.components)
        ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColumnHeader1
        '
        ColumnHeader1.Text = "Nome"
        ColumnHeader1.Width = 304
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CKSelecionarTodos)
        Me.Panel1.Controls.Add(Me.btnSalvar)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 243)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(321, 32)
        Me.Panel1.TabIndex = 0
        '
        'CKSelecionarTodos
        '
        Me.CKSelecionarTodos.AutoSize = True
        Me.CKSelecionarTodos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CKSelecionarTodos.Location = New System.Drawing.Point(84, 8)
        Me.CKSelecionarTodos.Name = "CKSelecionarTodos"
        Me.CKSelecionarTodos.Size = New System.Drawing.Size(70, 17)
        Me.CKSelecionarTodos.TabIndex = 1
        Me.CKSelecionarTodos.Text = "Select All"
        Me.CKSelecionarTodos.UseVisualStyleBackColor = True
        '
        'btnSalvar
        '
        Me.btnSalvar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSalvar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalvar.Location = New System.Drawing.Point(5, 4)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(75, 23)
        Me.btnSalvar.TabIndex = 0
        Me.btnSalvar.Text = "Save"
        Me.btnSalvar.UseVisualStyleBackColor = True
        '
        'LVAntVirus
        '
        Me.LVAntVirus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LVAntVirus.CheckBoxes = True
        Me.LVAntVirus.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {ColumnHeader1})
        Me.LVAntVirus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LVAntVirus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVAntVirus.ForeColor = System.Drawing.Color.Black
        Me.LVAntVirus.FullRowSelect = True
        Me.LVAntVirus.GridLines = True
        Me.LVAntVirus.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        ListViewItem1.StateImageIndex = 0
        ListViewItem2.StateImageIndex = 0
        ListViewItem2.Tag = "Avast"
        ListViewItem3.StateImageIndex = 0
        ListViewItem4.StateImageIndex = 0
        ListViewItem5.StateImageIndex = 0
        ListViewItem6.StateImageIndex = 0
        ListViewItem7.StateImageIndex = 0
        ListViewItem8.StateImageIndex = 0
        ListViewItem9.StateImageIndex = 0
        ListViewItem10.StateImageIndex = 0
        ListViewItem11.StateImageIndex = 0
        ListViewItem12.StateImageIndex = 0
        ListViewItem13.StateImageIndex = 0
        ListViewItem14.StateImageIndex = 0
        ListViewItem15.StateImageIndex = 0
        ListViewItem16.StateImageIndex = 0
        ListViewItem17.StateImageIndex = 0
        ListViewItem18.StateImageIndex = 0
        ListViewItem19.StateImageIndex = 0
        ListViewItem20.StateImageIndex = 0
        ListViewItem21.StateImageIndex = 0
        ListViewItem22.StateImageIndex = 0
        ListViewItem23.StateImageIndex = 0
        ListViewItem24.StateImageIndex = 0
        ListViewItem25.StateImageIndex = 0
        ListViewItem26.StateImageIndex = 0
        ListViewItem27.StateImageIndex = 0
        ListViewItem28.StateImageIndex = 0
        ListViewItem29.StateImageIndex = 0
        ListViewItem30.StateImageIndex = 0
        ListViewItem31.StateImageIndex = 0
        ListViewItem32.StateImageIndex = 0
        ListViewItem33.StateImageIndex = 0
        ListViewItem34.StateImageIndex = 0
        Me.LVAntVirus.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem28, ListViewItem29, ListViewItem30, ListViewItem31, ListViewItem32, ListViewItem33, ListViewItem34})
        Me.LVAntVirus.Location = New System.Drawing.Point(0, 0)
        Me.LVAntVirus.Name = "LVAntVirus"
        Me.LVAntVirus.Size = New System.Drawing.Size(321, 243)
        Me.LVAntVirus.SmallImageList = Me.GList
        Me.LVAntVirus.TabIndex = 1
        Me.LVAntVirus.UseCompatibleStateImageBehavior = False
        Me.LVAntVirus.View = System.Windows.Forms.View.Details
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
        '
        'FrmConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(321, 275)
        Me.Controls.Add(Me.LVAntVirus)
        Me.Controls.Add(Me.Panel1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmConfig"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configure Anti-virus engines"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LVAntVirus As System.Windows.Forms.ListView
    Friend WithEvents GList As System.Windows.Forms.ImageList
    Friend WithEvents btnSalvar As System.Windows.Forms.Button
    Friend WithEvents CKSelecionarTodos As System.Windows.Forms.CheckBox
End Class
