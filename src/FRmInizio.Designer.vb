<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRmInizio
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CmdCinghie = New System.Windows.Forms.Button
        Me.CmdChiudi = New System.Windows.Forms.Button
        Me.CmdAggiorna = New System.Windows.Forms.Button
        Me.Data = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel4 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel
        Me.Stato = New System.Windows.Forms.StatusBarPanel
        Me.BarraStato = New System.Windows.Forms.StatusBar
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel
        Me.OpzClassiche = New System.Windows.Forms.RadioButton
        Me.OpzDentellate = New System.Windows.Forms.RadioButton
        Me.OpzStrette = New System.Windows.Forms.RadioButton
        Me.OpzTipoStretteSP = New System.Windows.Forms.RadioButton
        Me.OpzTipoStretteV = New System.Windows.Forms.RadioButton
        Me.PnlStrette = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        CType(Me.Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stato, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlStrette.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdCinghie)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1040, 32)
        Me.Panel1.TabIndex = 6
        '
        'CmdCinghie
        '
        Me.CmdCinghie.BackColor = System.Drawing.SystemColors.Control
        Me.CmdCinghie.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCinghie.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCinghie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCinghie.ForeColor = System.Drawing.Color.Black
        Me.CmdCinghie.Location = New System.Drawing.Point(0, 0)
        Me.CmdCinghie.Name = "CmdCinghie"
        Me.CmdCinghie.Size = New System.Drawing.Size(99, 30)
        Me.CmdCinghie.TabIndex = 5
        Me.CmdCinghie.Text = "Cinghie"
        Me.CmdCinghie.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(939, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(99, 30)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'CmdAggiorna
        '
        Me.CmdAggiorna.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdAggiorna.BackColor = System.Drawing.SystemColors.Control
        Me.CmdAggiorna.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAggiorna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAggiorna.ForeColor = System.Drawing.Color.Black
        Me.CmdAggiorna.Location = New System.Drawing.Point(12, 319)
        Me.CmdAggiorna.Name = "CmdAggiorna"
        Me.CmdAggiorna.Size = New System.Drawing.Size(120, 37)
        Me.CmdAggiorna.TabIndex = 8
        Me.CmdAggiorna.Text = "Aggiorna"
        Me.CmdAggiorna.UseVisualStyleBackColor = False
        Me.CmdAggiorna.Visible = False
        '
        'Data
        '
        Me.Data.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Data.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.Data.Name = "Data"
        '
        'StatusBarPanel4
        '
        Me.StatusBarPanel4.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarPanel4.Name = "StatusBarPanel4"
        '
        'StatusBarPanel3
        '
        Me.StatusBarPanel3.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarPanel3.Name = "StatusBarPanel3"
        Me.StatusBarPanel3.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        '
        'Stato
        '
        Me.Stato.Name = "Stato"
        Me.Stato.Text = "Pronto"
        Me.Stato.Width = 500
        '
        'BarraStato
        '
        Me.BarraStato.Location = New System.Drawing.Point(0, 443)
        Me.BarraStato.Name = "BarraStato"
        Me.BarraStato.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.Stato, Me.StatusBarPanel3, Me.StatusBarPanel4, Me.Data})
        Me.BarraStato.ShowPanels = True
        Me.BarraStato.Size = New System.Drawing.Size(1040, 30)
        Me.BarraStato.TabIndex = 7
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        Me.TopToolStripPanel.UseWaitCursor = True
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.Size = New System.Drawing.Size(100, 150)
        '
        'OpzClassiche
        '
        Me.OpzClassiche.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzClassiche.BackColor = System.Drawing.Color.Gainsboro
        Me.OpzClassiche.Checked = True
        Me.OpzClassiche.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpzClassiche.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpzClassiche.Location = New System.Drawing.Point(6, 57)
        Me.OpzClassiche.Name = "OpzClassiche"
        Me.OpzClassiche.Size = New System.Drawing.Size(95, 30)
        Me.OpzClassiche.TabIndex = 10
        Me.OpzClassiche.TabStop = True
        Me.OpzClassiche.Text = "Classiche"
        Me.OpzClassiche.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzClassiche.UseVisualStyleBackColor = False
        '
        'OpzDentellate
        '
        Me.OpzDentellate.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzDentellate.BackColor = System.Drawing.Color.Gainsboro
        Me.OpzDentellate.Enabled = False
        Me.OpzDentellate.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpzDentellate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpzDentellate.Location = New System.Drawing.Point(6, 121)
        Me.OpzDentellate.Name = "OpzDentellate"
        Me.OpzDentellate.Size = New System.Drawing.Size(95, 30)
        Me.OpzDentellate.TabIndex = 11
        Me.OpzDentellate.Text = "Dentellate"
        Me.OpzDentellate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzDentellate.UseVisualStyleBackColor = False
        '
        'OpzStrette
        '
        Me.OpzStrette.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzStrette.BackColor = System.Drawing.Color.Gainsboro
        Me.OpzStrette.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpzStrette.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpzStrette.Location = New System.Drawing.Point(6, 89)
        Me.OpzStrette.Name = "OpzStrette"
        Me.OpzStrette.Size = New System.Drawing.Size(95, 30)
        Me.OpzStrette.TabIndex = 12
        Me.OpzStrette.Text = "Strette"
        Me.OpzStrette.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzStrette.UseVisualStyleBackColor = False
        '
        'OpzTipoStretteSP
        '
        Me.OpzTipoStretteSP.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzTipoStretteSP.BackColor = System.Drawing.Color.Gainsboro
        Me.OpzTipoStretteSP.Checked = True
        Me.OpzTipoStretteSP.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpzTipoStretteSP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpzTipoStretteSP.Location = New System.Drawing.Point(1, 11)
        Me.OpzTipoStretteSP.Margin = New System.Windows.Forms.Padding(0)
        Me.OpzTipoStretteSP.Name = "OpzTipoStretteSP"
        Me.OpzTipoStretteSP.Size = New System.Drawing.Size(95, 30)
        Me.OpzTipoStretteSP.TabIndex = 14
        Me.OpzTipoStretteSP.TabStop = True
        Me.OpzTipoStretteSP.Text = "Tipo SP"
        Me.OpzTipoStretteSP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzTipoStretteSP.UseVisualStyleBackColor = False
        '
        'OpzTipoStretteV
        '
        Me.OpzTipoStretteV.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzTipoStretteV.BackColor = System.Drawing.Color.Gainsboro
        Me.OpzTipoStretteV.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpzTipoStretteV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpzTipoStretteV.Location = New System.Drawing.Point(1, 44)
        Me.OpzTipoStretteV.Name = "OpzTipoStretteV"
        Me.OpzTipoStretteV.Size = New System.Drawing.Size(95, 30)
        Me.OpzTipoStretteV.TabIndex = 15
        Me.OpzTipoStretteV.Text = "Tipo V"
        Me.OpzTipoStretteV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzTipoStretteV.UseVisualStyleBackColor = False
        '
        'PnlStrette
        '
        Me.PnlStrette.BackColor = System.Drawing.Color.Transparent
        Me.PnlStrette.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlStrette.Controls.Add(Me.OpzTipoStretteSP)
        Me.PnlStrette.Controls.Add(Me.OpzTipoStretteV)
        Me.PnlStrette.Location = New System.Drawing.Point(5, 160)
        Me.PnlStrette.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlStrette.Name = "PnlStrette"
        Me.PnlStrette.Size = New System.Drawing.Size(100, 86)
        Me.PnlStrette.TabIndex = 16
        '
        'FRmInizio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Moccasin
        Me.ClientSize = New System.Drawing.Size(1040, 473)
        Me.Controls.Add(Me.PnlStrette)
        Me.Controls.Add(Me.OpzDentellate)
        Me.Controls.Add(Me.CmdAggiorna)
        Me.Controls.Add(Me.OpzStrette)
        Me.Controls.Add(Me.BarraStato)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.OpzClassiche)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.IsMdiContainer = True
        Me.Name = "FRmInizio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calcoli Meccanici"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stato, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlStrette.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents CmdChiudi As System.Windows.Forms.Button
    Private WithEvents CmdCinghie As System.Windows.Forms.Button
    Private WithEvents CmdAggiorna As System.Windows.Forms.Button
    Private WithEvents Data As System.Windows.Forms.StatusBarPanel
    Private WithEvents StatusBarPanel4 As System.Windows.Forms.StatusBarPanel
    Public WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Public WithEvents Stato As System.Windows.Forms.StatusBarPanel
    Public WithEvents BarraStato As System.Windows.Forms.StatusBar
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents OpzClassiche As System.Windows.Forms.RadioButton
    Friend WithEvents OpzDentellate As System.Windows.Forms.RadioButton
    Friend WithEvents OpzStrette As System.Windows.Forms.RadioButton
    Friend WithEvents OpzTipoStretteSP As System.Windows.Forms.RadioButton
    Friend WithEvents OpzTipoStretteV As System.Windows.Forms.RadioButton
    Friend WithEvents PnlStrette As System.Windows.Forms.Panel
End Class
