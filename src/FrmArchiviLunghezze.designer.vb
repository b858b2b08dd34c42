<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmArchiviLunghezze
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmArchiviLunghezze))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.GrdLunghezze = New System.Windows.Forms.DataGridView()
        Me.NomeTipoSezione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LunghezzaPrim = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LunghezzaIntEst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pollici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FrazionePollici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceTipoSezione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceCinghia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BdnLunghezzeCinghie = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.CmbTipoCinghia = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.EtiNomeTipoCinghia = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdLunghezze, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BdnLunghezzeCinghie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BdnLunghezzeCinghie.SuspendLayout()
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
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(709, 32)
        Me.Panel1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button1.Location = New System.Drawing.Point(138, 0)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(138, 30)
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
        Me.CmdChiudi.Location = New System.Drawing.Point(569, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(138, 30)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'CmdSalva
        '
        Me.CmdSalva.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.Location = New System.Drawing.Point(0, 0)
        Me.CmdSalva.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(138, 30)
        Me.CmdSalva.TabIndex = 0
        Me.CmdSalva.Text = "Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        '
        'GrdLunghezze
        '
        Me.GrdLunghezze.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdLunghezze.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdLunghezze.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrdLunghezze.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdLunghezze.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdLunghezze.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomeTipoSezione, Me.LunghezzaPrim, Me.LunghezzaIntEst, Me.Pollici, Me.FrazionePollici, Me.CodiceTipoSezione, Me.CodiceCinghia})
        Me.GrdLunghezze.Location = New System.Drawing.Point(15, 90)
        Me.GrdLunghezze.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdLunghezze.Name = "GrdLunghezze"
        Me.GrdLunghezze.RowTemplate.Height = 24
        Me.GrdLunghezze.Size = New System.Drawing.Size(681, 615)
        Me.GrdLunghezze.TabIndex = 4
        '
        'NomeTipoSezione
        '
        Me.NomeTipoSezione.DataPropertyName = "NomeTipoSezione"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NomeTipoSezione.DefaultCellStyle = DataGridViewCellStyle2
        Me.NomeTipoSezione.FillWeight = 80.0!
        Me.NomeTipoSezione.HeaderText = "Nome Sezione"
        Me.NomeTipoSezione.Name = "NomeTipoSezione"
        '
        'LunghezzaPrim
        '
        Me.LunghezzaPrim.DataPropertyName = "Lunghezzaprim"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LunghezzaPrim.DefaultCellStyle = DataGridViewCellStyle3
        Me.LunghezzaPrim.HeaderText = "Lunghezza Primitiva"
        Me.LunghezzaPrim.Name = "LunghezzaPrim"
        '
        'LunghezzaIntEst
        '
        Me.LunghezzaIntEst.DataPropertyName = "LunghezzaIntEst"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LunghezzaIntEst.DefaultCellStyle = DataGridViewCellStyle4
        Me.LunghezzaIntEst.HeaderText = "Lunghezza Interna/Esterna"
        Me.LunghezzaIntEst.Name = "LunghezzaIntEst"
        '
        'Pollici
        '
        Me.Pollici.DataPropertyName = "Pollici"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Pollici.DefaultCellStyle = DataGridViewCellStyle5
        Me.Pollici.HeaderText = "Pollici"
        Me.Pollici.Name = "Pollici"
        '
        'FrazionePollici
        '
        Me.FrazionePollici.DataPropertyName = "FrazionePollici"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FrazionePollici.DefaultCellStyle = DataGridViewCellStyle6
        Me.FrazionePollici.HeaderText = "Frazione Pollici"
        Me.FrazionePollici.Name = "FrazionePollici"
        '
        'CodiceTipoSezione
        '
        Me.CodiceTipoSezione.DataPropertyName = "CodiceTipoSezione"
        Me.CodiceTipoSezione.HeaderText = "Tipo Sezione"
        Me.CodiceTipoSezione.Name = "CodiceTipoSezione"
        Me.CodiceTipoSezione.Visible = False
        '
        'CodiceCinghia
        '
        Me.CodiceCinghia.DataPropertyName = "CodiceCinghia"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CodiceCinghia.DefaultCellStyle = DataGridViewCellStyle7
        Me.CodiceCinghia.HeaderText = "Codice Cinghia"
        Me.CodiceCinghia.Name = "CodiceCinghia"
        '
        'BdnLunghezzeCinghie
        '
        Me.BdnLunghezzeCinghie.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BdnLunghezzeCinghie.CountItem = Me.BindingNavigatorCountItem
        Me.BdnLunghezzeCinghie.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BdnLunghezzeCinghie.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BdnLunghezzeCinghie.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BdnLunghezzeCinghie.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.BdnLunghezzeCinghie.Location = New System.Drawing.Point(0, 713)
        Me.BdnLunghezzeCinghie.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BdnLunghezzeCinghie.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BdnLunghezzeCinghie.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BdnLunghezzeCinghie.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BdnLunghezzeCinghie.Name = "BdnLunghezzeCinghie"
        Me.BdnLunghezzeCinghie.PositionItem = Me.BindingNavigatorPositionItem
        Me.BdnLunghezzeCinghie.Size = New System.Drawing.Size(709, 27)
        Me.BdnLunghezzeCinghie.TabIndex = 5
        Me.BdnLunghezzeCinghie.Text = "BindingNavigator1"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(62, 27)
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
        'CmbTipoCinghia
        '
        Me.CmbTipoCinghia.FormattingEnabled = True
        Me.CmbTipoCinghia.Items.AddRange(New Object() {"Z", "A", "B", "C", "D", "E", "F", "SPZ", "SPA", "SPB", "SPC", "3V", "5V", "8V"})
        Me.CmbTipoCinghia.Location = New System.Drawing.Point(484, 54)
        Me.CmbTipoCinghia.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbTipoCinghia.Name = "CmbTipoCinghia"
        Me.CmbTipoCinghia.Size = New System.Drawing.Size(212, 28)
        Me.CmbTipoCinghia.TabIndex = 6
        Me.CmbTipoCinghia.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(358, 60)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(118, 22)
        Me.Label9.TabIndex = 63
        Me.Label9.Text = "Sezione"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiNomeTipoCinghia
        '
        Me.EtiNomeTipoCinghia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiNomeTipoCinghia.Location = New System.Drawing.Point(156, 60)
        Me.EtiNomeTipoCinghia.Name = "EtiNomeTipoCinghia"
        Me.EtiNomeTipoCinghia.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.EtiNomeTipoCinghia.Size = New System.Drawing.Size(171, 22)
        Me.EtiNomeTipoCinghia.TabIndex = 89
        Me.EtiNomeTipoCinghia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(30, 55)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(109, 27)
        Me.Label20.TabIndex = 88
        Me.Label20.Text = "Tipo Cinghia"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrmArchiviLunghezze
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSeaGreen
        Me.ClientSize = New System.Drawing.Size(709, 740)
        Me.Controls.Add(Me.EtiNomeTipoCinghia)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CmbTipoCinghia)
        Me.Controls.Add(Me.BdnLunghezzeCinghie)
        Me.Controls.Add(Me.GrdLunghezze)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmArchiviLunghezze"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Archivi Lunghezze"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdLunghezze, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BdnLunghezzeCinghie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BdnLunghezzeCinghie.ResumeLayout(False)
        Me.BdnLunghezzeCinghie.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents CmdChiudi As System.Windows.Forms.Button
    Private WithEvents CmdSalva As System.Windows.Forms.Button
    Private WithEvents GrdLunghezze As System.Windows.Forms.DataGridView
    Private WithEvents BdnLunghezzeCinghie As System.Windows.Forms.BindingNavigator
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
    Private WithEvents CmbTipoCinghia As System.Windows.Forms.ComboBox
    Private WithEvents NomeTipoSezione As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents LunghezzaPrim As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents LunghezzaIntEst As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents Pollici As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents FrazionePollici As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents CodiceTipoSezione As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents CodiceCinghia As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents EtiNomeTipoCinghia As System.Windows.Forms.Label
    Private WithEvents Label20 As System.Windows.Forms.Label
End Class
