<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Me.PTopo = New ZVirus_Scanner.PSTopBAR()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.btnScan = New System.Windows.Forms.Button()
        Me.lblArquivo = New System.Windows.Forms.Label()
        Me.btnScanners = New System.Windows.Forms.Button()
        Me.btnConfig = New System.Windows.Forms.Button()
        Me.btnProxy = New System.Windows.Forms.Button()
        Me.btnCreditos = New System.Windows.Forms.Button()
        Me.PTopo.SuspendLayout()
        Me.SuspendLayout()
        '
        'PTopo
        '
        Me.PTopo.Controls.Add(Me.lblTitulo)
        Me.PTopo.Location = New System.Drawing.Point(0, 0)
        Me.PTopo.Name = "PTopo"
        Me.PTopo.Size = New System.Drawing.Size(384, 60)
        Me.PTopo.TabIndex = 0
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.BackColor = System.Drawing.Color.Transparent
        Me.lblTitulo.Font = New System.Drawing.Font("Segoe UI Light", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(12, 9)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(158, 32)
        Me.lblTitulo.TabIndex = 0
        Me.lblTitulo.Text = "ZVirus Scanner"
        '
        'btnScan
        '
        Me.btnScan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnScan.Location = New System.Drawing.Point(12, 72)
        Me.btnScan.Name = "btnScan"
        Me.btnScan.Size = New System.Drawing.Size(360, 30)
        Me.btnScan.TabIndex = 1
        Me.btnScan.Text = "Scan a File..."
        Me.btnScan.UseVisualStyleBackColor = True
        '
        'lblArquivo
        '
        Me.lblArquivo.AutoEllipsis = True
        Me.lblArquivo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArquivo.Location = New System.Drawing.Point(12, 108)
        Me.lblArquivo.Name = "lblArquivo"
        Me.lblArquivo.Size = New System.Drawing.Size(360, 16)
        Me.lblArquivo.TabIndex = 2
        Me.lblArquivo.Text = "No file selected"
        '
        'btnScanners
        '
        Me.btnScanners.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnScanners.Location = New System.Drawing.Point(12, 132)
        Me.btnScanners.Name = "btnScanners"
        Me.btnScanners.Size = New System.Drawing.Size(176, 27)
        Me.btnScanners.TabIndex = 3
        Me.btnScanners.Text = "Scan History"
        Me.btnScanners.UseVisualStyleBackColor = True
        '
        'btnConfig
        '
        Me.btnConfig.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConfig.Location = New System.Drawing.Point(196, 132)
        Me.btnConfig.Name = "btnConfig"
        Me.btnConfig.Size = New System.Drawing.Size(176, 27)
        Me.btnConfig.TabIndex = 4
        Me.btnConfig.Text = "Anti-virus Engines"
        Me.btnConfig.UseVisualStyleBackColor = True
        '
        'btnProxy
        '
        Me.btnProxy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnProxy.Location = New System.Drawing.Point(12, 165)
        Me.btnProxy.Name = "btnProxy"
        Me.btnProxy.Size = New System.Drawing.Size(176, 27)
        Me.btnProxy.TabIndex = 5
        Me.btnProxy.Text = "Proxy"
        Me.btnProxy.UseVisualStyleBackColor = True
        '
        'btnCreditos
        '
        Me.btnCreditos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCreditos.Location = New System.Drawing.Point(196, 165)
        Me.btnCreditos.Name = "btnCreditos"
        Me.btnCreditos.Size = New System.Drawing.Size(176, 27)
        Me.btnCreditos.TabIndex = 6
        Me.btnCreditos.Text = "Credits"
        Me.btnCreditos.UseVisualStyleBackColor = True
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(384, 205)
        Me.Controls.Add(Me.btnCreditos)
        Me.Controls.Add(Me.btnProxy)
        Me.Controls.Add(Me.btnConfig)
        Me.Controls.Add(Me.btnScanners)
        Me.Controls.Add(Me.lblArquivo)
        Me.Controls.Add(Me.btnScan)
        Me.Controls.Add(Me.PTopo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZVirus Scanner"
        Me.PTopo.ResumeLayout(False)
        Me.PTopo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PTopo As ZVirus_Scanner.PSTopBAR
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents btnScan As System.Windows.Forms.Button
    Friend WithEvents lblArquivo As System.Windows.Forms.Label
    Friend WithEvents btnScanners As System.Windows.Forms.Button
    Friend WithEvents btnConfig As System.Windows.Forms.Button
    Friend WithEvents btnProxy As System.Windows.Forms.Button
    Friend WithEvents btnCreditos As System.Windows.Forms.Button
End Class
