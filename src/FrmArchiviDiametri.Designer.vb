<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmArchiviDiametri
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmArchiviDiametri))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmbTipoCinghia = New System.Windows.Forms.ComboBox()
        Me.GrdDiametri = New System.Windows.Forms.DataGridView()
        Me.TipoCinghia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Diametro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Raccomandato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceTipoSezione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BdnDiametri = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpzRaccomandati1 = New System.Windows.Forms.RadioButton()
        Me.OpzRaccomandati2 = New System.Windows.Forms.RadioButton()
        Me.OpzRaccomandatiTutti = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdDiametri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BdnDiametri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BdnDiametri.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Controls.Add(Me.CmdSalva)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(347, 29)
        Me.Panel1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button1.Location = New System.Drawing.Point(110, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 27)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Stampa"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(235, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(110, 27)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'CmdSalva
        '
        Me.CmdSalva.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.Location = New System.Drawing.Point(0, 0)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(110, 27)
        Me.CmdSalva.TabIndex = 0
        Me.CmdSalva.Text = "&Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        '
        'CmbTipoCinghia
        '
        Me.CmbTipoCinghia.FormattingEnabled = True
        Me.CmbTipoCinghia.Items.AddRange(New Object() {"Z", "A", "B", "C", "D", "E", "F", "SPZ", "SPA", "SPB", "SPC", "3V", "5V", "8V"})
        Me.CmbTipoCinghia.Location = New System.Drawing.Point(137, 41)
        Me.CmbTipoCinghia.Name = "CmbTipoCinghia"
        Me.CmbTipoCinghia.Size = New System.Drawing.Size(191, 28)
        Me.CmbTipoCinghia.TabIndex = 2
        Me.CmbTipoCinghia.TabStop = False
        '
        'GrdDiametri
        '
        Me.GrdDiametri.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdDiametri.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdDiametri.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdDiametri.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDiametri.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TipoCinghia, Me.Diametro, Me.Raccomandato, Me.CodiceTipoSezione})
        Me.GrdDiametri.Location = New System.Drawing.Point(11, 74)
        Me.GrdDiametri.Name = "GrdDiametri"
        Me.GrdDiametri.RowTemplate.Height = 24
        Me.GrdDiametri.Size = New System.Drawing.Size(320, 480)
        Me.GrdDiametri.TabIndex = 3
        '
        'TipoCinghia
        '
        Me.TipoCinghia.DataPropertyName = "TipoCinghia"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TipoCinghia.DefaultCellStyle = DataGridViewCellStyle2
        Me.TipoCinghia.HeaderText = "Nome  Sezione"
        Me.TipoCinghia.Name = "TipoCinghia"
        Me.TipoCinghia.ReadOnly = True
        Me.TipoCinghia.Width = 80
        '
        'Diametro
        '
        Me.Diametro.DataPropertyName = "Diametri"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Diametro.DefaultCellStyle = DataGridViewCellStyle3
        Me.Diametro.HeaderText = "Diametro"
        Me.Diametro.Name = "Diametro"
        Me.Diametro.Width = 80
        '
        'Raccomandato
        '
        Me.Raccomandato.DataPropertyName = "Raccomandato"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Raccomandato.DefaultCellStyle = DataGridViewCellStyle4
        Me.Raccomandato.HeaderText = "Raccomandato"
        Me.Raccomandato.Name = "Raccomandato"
        Me.Raccomandato.Width = 80
        '
        'CodiceTipoSezione
        '
        Me.CodiceTipoSezione.DataPropertyName = "CodiceTipoSezione"
        Me.CodiceTipoSezione.HeaderText = "CodiceTipoSezione"
        Me.CodiceTipoSezione.Name = "CodiceTipoSezione"
        Me.CodiceTipoSezione.Visible = False
        '
        'BdnDiametri
        '
        Me.BdnDiametri.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BdnDiametri.CountItem = Me.BindingNavigatorCountItem
        Me.BdnDiametri.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BdnDiametri.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BdnDiametri.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BdnDiametri.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.BdnDiametri.Location = New System.Drawing.Point(0, 603)
        Me.BdnDiametri.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BdnDiametri.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BdnDiametri.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BdnDiametri.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BdnDiametri.Name = "BdnDiametri"
        Me.BdnDiametri.PositionItem = Me.BindingNavigatorPositionItem
        Me.BdnDiametri.Size = New System.Drawing.Size(347, 27)
        Me.BdnDiametri.TabIndex = 4
        Me.BdnDiametri.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Enabled = False
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorAddNewItem.Text = "Aggiungi nuovo"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 24)
        Me.BindingNavigatorCountItem.Text = "di {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Numero totale di elementi"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Enabled = False
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorDeleteItem.Text = "Elimina"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "Sposta in prima posizione"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "Sposta indietro"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posizione"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posizione corrente"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveNextItem.Text = "Sposta avanti"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveLastItem.Text = "Sposta in ultima posizione"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'OpzRaccomandati1
        '
        Me.OpzRaccomandati1.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzRaccomandati1.BackColor = System.Drawing.SystemColors.Control
        Me.OpzRaccomandati1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpzRaccomandati1.Location = New System.Drawing.Point(137, 560)
        Me.OpzRaccomandati1.Name = "OpzRaccomandati1"
        Me.OpzRaccomandati1.Size = New System.Drawing.Size(63, 32)
        Me.OpzRaccomandati1.TabIndex = 5
        Me.OpzRaccomandati1.Text = "1"
        Me.OpzRaccomandati1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzRaccomandati1.UseVisualStyleBackColor = False
        '
        'OpzRaccomandati2
        '
        Me.OpzRaccomandati2.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzRaccomandati2.BackColor = System.Drawing.SystemColors.Control
        Me.OpzRaccomandati2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpzRaccomandati2.Location = New System.Drawing.Point(203, 560)
        Me.OpzRaccomandati2.Name = "OpzRaccomandati2"
        Me.OpzRaccomandati2.Size = New System.Drawing.Size(63, 32)
        Me.OpzRaccomandati2.TabIndex = 6
        Me.OpzRaccomandati2.Text = "2"
        Me.OpzRaccomandati2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzRaccomandati2.UseVisualStyleBackColor = False
        '
        'OpzRaccomandatiTutti
        '
        Me.OpzRaccomandatiTutti.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzRaccomandatiTutti.BackColor = System.Drawing.SystemColors.Control
        Me.OpzRaccomandatiTutti.Checked = True
        Me.OpzRaccomandatiTutti.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpzRaccomandatiTutti.Location = New System.Drawing.Point(268, 560)
        Me.OpzRaccomandatiTutti.Name = "OpzRaccomandatiTutti"
        Me.OpzRaccomandatiTutti.Size = New System.Drawing.Size(63, 32)
        Me.OpzRaccomandatiTutti.TabIndex = 7
        Me.OpzRaccomandatiTutti.TabStop = True
        Me.OpzRaccomandatiTutti.Text = "Tutti"
        Me.OpzRaccomandatiTutti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzRaccomandatiTutti.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(18, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 27)
        Me.Label9.TabIndex = 62
        Me.Label9.Text = "Sezione"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(11, 560)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 32)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "Raccomandati"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrmArchiviDiametri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSeaGreen
        Me.ClientSize = New System.Drawing.Size(347, 630)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.OpzRaccomandatiTutti)
        Me.Controls.Add(Me.OpzRaccomandati2)
        Me.Controls.Add(Me.OpzRaccomandati1)
        Me.Controls.Add(Me.BdnDiametri)
        Me.Controls.Add(Me.GrdDiametri)
        Me.Controls.Add(Me.CmbTipoCinghia)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmArchiviDiametri"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Archivi Diametri"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdDiametri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BdnDiametri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BdnDiametri.ResumeLayout(False)
        Me.BdnDiametri.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents CmdChiudi As System.Windows.Forms.Button
    Private WithEvents CmdSalva As System.Windows.Forms.Button
    Private WithEvents CmbTipoCinghia As System.Windows.Forms.ComboBox
    Private WithEvents GrdDiametri As System.Windows.Forms.DataGridView
    Private WithEvents BdnDiametri As System.Windows.Forms.BindingNavigator
    Private WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Private WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Private WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Private WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Private WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Private WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Private WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Private WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Private WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Private WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents OpzRaccomandati1 As System.Windows.Forms.RadioButton
    Private WithEvents OpzRaccomandati2 As System.Windows.Forms.RadioButton
    Private WithEvents OpzRaccomandatiTutti As System.Windows.Forms.RadioButton
    Private WithEvents TipoCinghia As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents Diametro As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents Raccomandato As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents CodiceTipoSezione As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
End Class
