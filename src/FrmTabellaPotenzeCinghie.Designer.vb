<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTabellaPotenzeCinghie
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.CdmCalcola = New System.Windows.Forms.Button()
        Me.CmbTipoCinghia = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.OpzPotenzaAddizionale = New System.Windows.Forms.RadioButton()
        Me.OpzPotenzaBase = New System.Windows.Forms.RadioButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GrdPotenze = New System.Windows.Forms.DataGridView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.GrdPotenzaControlla = New System.Windows.Forms.DataGridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.OpzSingola = New System.Windows.Forms.RadioButton()
        Me.OpzTutte = New System.Windows.Forms.RadioButton()
        Me.CmbTipoSezione = New System.Windows.Forms.ComboBox()
        Me.CmdCalcolaCoefficienti = New System.Windows.Forms.Button()
        Me.GrdCoefficienti = New System.Windows.Forms.DataGridView()
        Me.CodiceSezioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CoefficientiCinghieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetCinghieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetCinghie = New CalcoliMeccanici.DataSetCinghie()
        Me.GrdPotenzaBase = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CodiceTipoSezione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeroGiriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiametroDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PotenzaBaseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PotenzaBaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GrdCoefficienti8980 = New System.Windows.Forms.DataGridView()
        Me.GrdTipoCinghia = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.GrdPotenze, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.GrdPotenzaControlla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.GrdCoefficienti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoefficientiCinghieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetCinghieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetCinghie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrdPotenzaBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PotenzaBaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.GrdCoefficienti8980, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrdTipoCinghia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Controls.Add(Me.CdmCalcola)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1482, 39)
        Me.Panel1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button1.Location = New System.Drawing.Point(138, 0)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(138, 37)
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
        Me.CmdChiudi.Location = New System.Drawing.Point(1342, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(138, 37)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'CdmCalcola
        '
        Me.CdmCalcola.BackColor = System.Drawing.SystemColors.Control
        Me.CdmCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CdmCalcola.Location = New System.Drawing.Point(0, 0)
        Me.CdmCalcola.Margin = New System.Windows.Forms.Padding(4)
        Me.CdmCalcola.Name = "CdmCalcola"
        Me.CdmCalcola.Size = New System.Drawing.Size(138, 37)
        Me.CdmCalcola.TabIndex = 0
        Me.CdmCalcola.Text = "Calcola"
        Me.CdmCalcola.UseVisualStyleBackColor = False
        '
        'CmbTipoCinghia
        '
        Me.CmbTipoCinghia.FormattingEnabled = True
        Me.CmbTipoCinghia.Items.AddRange(New Object() {"Z", "A", "B", "C", "D", "E", "F", "SPZ", "SPA", "SPB", "SPC", "3V", "5V", "8V"})
        Me.CmbTipoCinghia.Location = New System.Drawing.Point(122, 61)
        Me.CmbTipoCinghia.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbTipoCinghia.Name = "CmbTipoCinghia"
        Me.CmbTipoCinghia.Size = New System.Drawing.Size(101, 28)
        Me.CmbTipoCinghia.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(55, 15)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 27)
        Me.Label9.TabIndex = 62
        Me.Label9.Text = "Sezione"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(418, 62)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 27)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "Tipo"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.OpzPotenzaAddizionale)
        Me.Panel2.Controls.Add(Me.OpzPotenzaBase)
        Me.Panel2.Location = New System.Drawing.Point(484, 59)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(379, 35)
        Me.Panel2.TabIndex = 64
        '
        'OpzPotenzaAddizionale
        '
        Me.OpzPotenzaAddizionale.AutoSize = True
        Me.OpzPotenzaAddizionale.Location = New System.Drawing.Point(181, 6)
        Me.OpzPotenzaAddizionale.Name = "OpzPotenzaAddizionale"
        Me.OpzPotenzaAddizionale.Size = New System.Drawing.Size(182, 24)
        Me.OpzPotenzaAddizionale.TabIndex = 1
        Me.OpzPotenzaAddizionale.Text = "Potenza Addizionale"
        Me.OpzPotenzaAddizionale.UseVisualStyleBackColor = True
        '
        'OpzPotenzaBase
        '
        Me.OpzPotenzaBase.AutoSize = True
        Me.OpzPotenzaBase.Checked = True
        Me.OpzPotenzaBase.Location = New System.Drawing.Point(28, 6)
        Me.OpzPotenzaBase.Name = "OpzPotenzaBase"
        Me.OpzPotenzaBase.Size = New System.Drawing.Size(135, 24)
        Me.OpzPotenzaBase.TabIndex = 0
        Me.OpzPotenzaBase.TabStop = True
        Me.OpzPotenzaBase.Text = "Potenza Base"
        Me.OpzPotenzaBase.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(15, 100)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1455, 604)
        Me.TabControl1.TabIndex = 65
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GrdPotenze)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1447, 571)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "  Potenze  "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GrdPotenze
        '
        Me.GrdPotenze.AllowUserToAddRows = False
        Me.GrdPotenze.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdPotenze.Location = New System.Drawing.Point(4, 23)
        Me.GrdPotenze.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdPotenze.Name = "GrdPotenze"
        Me.GrdPotenze.RowTemplate.Height = 24
        Me.GrdPotenze.Size = New System.Drawing.Size(1436, 541)
        Me.GrdPotenze.TabIndex = 4
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CmdSalva)
        Me.TabPage2.Controls.Add(Me.GrdPotenzaControlla)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.CmbTipoSezione)
        Me.TabPage2.Controls.Add(Me.CmdCalcolaCoefficienti)
        Me.TabPage2.Controls.Add(Me.GrdCoefficienti)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.GrdPotenzaBase)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1447, 571)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "  Coefficienti  "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CmdSalva
        '
        Me.CmdSalva.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSalva.Location = New System.Drawing.Point(1119, 7)
        Me.CmdSalva.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(138, 37)
        Me.CmdSalva.TabIndex = 67
        Me.CmdSalva.Text = "Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        '
        'GrdPotenzaControlla
        '
        Me.GrdPotenzaControlla.AllowUserToAddRows = False
        Me.GrdPotenzaControlla.AllowUserToDeleteRows = False
        Me.GrdPotenzaControlla.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdPotenzaControlla.Location = New System.Drawing.Point(5, 346)
        Me.GrdPotenzaControlla.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdPotenzaControlla.Name = "GrdPotenzaControlla"
        Me.GrdPotenzaControlla.RowTemplate.Height = 24
        Me.GrdPotenzaControlla.Size = New System.Drawing.Size(1436, 217)
        Me.GrdPotenzaControlla.TabIndex = 66
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.OpzSingola)
        Me.Panel3.Controls.Add(Me.OpzTutte)
        Me.Panel3.Location = New System.Drawing.Point(276, 10)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(326, 35)
        Me.Panel3.TabIndex = 65
        '
        'OpzSingola
        '
        Me.OpzSingola.AutoSize = True
        Me.OpzSingola.Location = New System.Drawing.Point(181, 6)
        Me.OpzSingola.Name = "OpzSingola"
        Me.OpzSingola.Size = New System.Drawing.Size(85, 24)
        Me.OpzSingola.TabIndex = 1
        Me.OpzSingola.Text = "Singola"
        Me.OpzSingola.UseVisualStyleBackColor = True
        '
        'OpzTutte
        '
        Me.OpzTutte.AutoSize = True
        Me.OpzTutte.Checked = True
        Me.OpzTutte.Location = New System.Drawing.Point(28, 6)
        Me.OpzTutte.Name = "OpzTutte"
        Me.OpzTutte.Size = New System.Drawing.Size(68, 24)
        Me.OpzTutte.TabIndex = 0
        Me.OpzTutte.TabStop = True
        Me.OpzTutte.Text = "Tutte"
        Me.OpzTutte.UseVisualStyleBackColor = True
        '
        'CmbTipoSezione
        '
        Me.CmbTipoSezione.FormattingEnabled = True
        Me.CmbTipoSezione.Items.AddRange(New Object() {"Z", "A", "B", "C", "D", "E", "F", "SPZ", "SPA", "SPB", "SPC", "3V", "5V", "8V"})
        Me.CmbTipoSezione.Location = New System.Drawing.Point(138, 16)
        Me.CmbTipoSezione.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbTipoSezione.Name = "CmbTipoSezione"
        Me.CmbTipoSezione.Size = New System.Drawing.Size(120, 28)
        Me.CmbTipoSezione.TabIndex = 5
        '
        'CmdCalcolaCoefficienti
        '
        Me.CmdCalcolaCoefficienti.BackColor = System.Drawing.SystemColors.Control
        Me.CmdCalcolaCoefficienti.Location = New System.Drawing.Point(1266, 7)
        Me.CmdCalcolaCoefficienti.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdCalcolaCoefficienti.Name = "CmdCalcolaCoefficienti"
        Me.CmdCalcolaCoefficienti.Size = New System.Drawing.Size(174, 37)
        Me.CmdCalcolaCoefficienti.TabIndex = 2
        Me.CmdCalcolaCoefficienti.Text = "Calcola Coefficienti"
        Me.CmdCalcolaCoefficienti.UseVisualStyleBackColor = False
        '
        'GrdCoefficienti
        '
        Me.GrdCoefficienti.AllowUserToAddRows = False
        Me.GrdCoefficienti.AllowUserToOrderColumns = True
        Me.GrdCoefficienti.AutoGenerateColumns = False
        Me.GrdCoefficienti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdCoefficienti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceSezioneDataGridViewTextBoxColumn, Me.C1DataGridViewTextBoxColumn, Me.C2DataGridViewTextBoxColumn, Me.C3DataGridViewTextBoxColumn, Me.C4DataGridViewTextBoxColumn})
        Me.GrdCoefficienti.DataSource = Me.CoefficientiCinghieBindingSource
        Me.GrdCoefficienti.Location = New System.Drawing.Point(646, 51)
        Me.GrdCoefficienti.Name = "GrdCoefficienti"
        Me.GrdCoefficienti.RowTemplate.Height = 24
        Me.GrdCoefficienti.Size = New System.Drawing.Size(794, 288)
        Me.GrdCoefficienti.TabIndex = 1
        '
        'CodiceSezioneDataGridViewTextBoxColumn
        '
        Me.CodiceSezioneDataGridViewTextBoxColumn.DataPropertyName = "CodiceSezione"
        Me.CodiceSezioneDataGridViewTextBoxColumn.HeaderText = "Codice Sezione"
        Me.CodiceSezioneDataGridViewTextBoxColumn.Name = "CodiceSezioneDataGridViewTextBoxColumn"
        Me.CodiceSezioneDataGridViewTextBoxColumn.Width = 80
        '
        'C1DataGridViewTextBoxColumn
        '
        Me.C1DataGridViewTextBoxColumn.DataPropertyName = "C1"
        Me.C1DataGridViewTextBoxColumn.HeaderText = "C1"
        Me.C1DataGridViewTextBoxColumn.Name = "C1DataGridViewTextBoxColumn"
        Me.C1DataGridViewTextBoxColumn.Width = 150
        '
        'C2DataGridViewTextBoxColumn
        '
        Me.C2DataGridViewTextBoxColumn.DataPropertyName = "C2"
        Me.C2DataGridViewTextBoxColumn.HeaderText = "C2"
        Me.C2DataGridViewTextBoxColumn.Name = "C2DataGridViewTextBoxColumn"
        Me.C2DataGridViewTextBoxColumn.Width = 150
        '
        'C3DataGridViewTextBoxColumn
        '
        Me.C3DataGridViewTextBoxColumn.DataPropertyName = "C3"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "E6"
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.C3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.C3DataGridViewTextBoxColumn.HeaderText = "C3"
        Me.C3DataGridViewTextBoxColumn.Name = "C3DataGridViewTextBoxColumn"
        Me.C3DataGridViewTextBoxColumn.Width = 150
        '
        'C4DataGridViewTextBoxColumn
        '
        Me.C4DataGridViewTextBoxColumn.DataPropertyName = "C4"
        Me.C4DataGridViewTextBoxColumn.HeaderText = "C4"
        Me.C4DataGridViewTextBoxColumn.Name = "C4DataGridViewTextBoxColumn"
        Me.C4DataGridViewTextBoxColumn.Width = 150
        '
        'CoefficientiCinghieBindingSource
        '
        Me.CoefficientiCinghieBindingSource.DataMember = "CoefficientiCinghie"
        Me.CoefficientiCinghieBindingSource.DataSource = Me.DataSetCinghieBindingSource
        '
        'DataSetCinghieBindingSource
        '
        Me.DataSetCinghieBindingSource.DataSource = Me.DataSetCinghie
        Me.DataSetCinghieBindingSource.Position = 0
        '
        'DataSetCinghie
        '
        Me.DataSetCinghie.DataSetName = "DataSetCinghie"
        Me.DataSetCinghie.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GrdPotenzaBase
        '
        Me.GrdPotenzaBase.AutoGenerateColumns = False
        Me.GrdPotenzaBase.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdPotenzaBase.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.CodiceTipoSezione, Me.NumeroGiriDataGridViewTextBoxColumn, Me.DiametroDataGridViewTextBoxColumn, Me.PotenzaBaseDataGridViewTextBoxColumn})
        Me.GrdPotenzaBase.DataSource = Me.PotenzaBaseBindingSource
        Me.GrdPotenzaBase.Location = New System.Drawing.Point(6, 51)
        Me.GrdPotenzaBase.Name = "GrdPotenzaBase"
        Me.GrdPotenzaBase.RowTemplate.Height = 24
        Me.GrdPotenzaBase.Size = New System.Drawing.Size(596, 288)
        Me.GrdPotenzaBase.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "CK"
        Me.Column1.HeaderText = "Scelto"
        Me.Column1.Name = "Column1"
        '
        'CodiceTipoSezione
        '
        Me.CodiceTipoSezione.DataPropertyName = "CodiceTipoSezione"
        Me.CodiceTipoSezione.HeaderText = "Codice Tipo Sezione"
        Me.CodiceTipoSezione.Name = "CodiceTipoSezione"
        '
        'NumeroGiriDataGridViewTextBoxColumn
        '
        Me.NumeroGiriDataGridViewTextBoxColumn.DataPropertyName = "NumeroGiri"
        Me.NumeroGiriDataGridViewTextBoxColumn.HeaderText = "Numero Giri"
        Me.NumeroGiriDataGridViewTextBoxColumn.Name = "NumeroGiriDataGridViewTextBoxColumn"
        '
        'DiametroDataGridViewTextBoxColumn
        '
        Me.DiametroDataGridViewTextBoxColumn.DataPropertyName = "Diametro"
        Me.DiametroDataGridViewTextBoxColumn.HeaderText = "Diametro"
        Me.DiametroDataGridViewTextBoxColumn.Name = "DiametroDataGridViewTextBoxColumn"
        '
        'PotenzaBaseDataGridViewTextBoxColumn
        '
        Me.PotenzaBaseDataGridViewTextBoxColumn.DataPropertyName = "PotenzaBase"
        Me.PotenzaBaseDataGridViewTextBoxColumn.HeaderText = "Potenza Base"
        Me.PotenzaBaseDataGridViewTextBoxColumn.Name = "PotenzaBaseDataGridViewTextBoxColumn"
        '
        'PotenzaBaseBindingSource
        '
        Me.PotenzaBaseBindingSource.DataMember = "PotenzaBase"
        Me.PotenzaBaseBindingSource.DataSource = Me.DataSetCinghie
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GrdCoefficienti8980)
        Me.TabPage3.Controls.Add(Me.GrdTipoCinghia)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1447, 571)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GrdCoefficienti8980
        '
        Me.GrdCoefficienti8980.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdCoefficienti8980.Location = New System.Drawing.Point(7, 301)
        Me.GrdCoefficienti8980.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdCoefficienti8980.Name = "GrdCoefficienti8980"
        Me.GrdCoefficienti8980.RowTemplate.Height = 24
        Me.GrdCoefficienti8980.Size = New System.Drawing.Size(1436, 254)
        Me.GrdCoefficienti8980.TabIndex = 6
        '
        'GrdTipoCinghia
        '
        Me.GrdTipoCinghia.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdTipoCinghia.Location = New System.Drawing.Point(5, 7)
        Me.GrdTipoCinghia.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdTipoCinghia.Name = "GrdTipoCinghia"
        Me.GrdTipoCinghia.RowTemplate.Height = 24
        Me.GrdTipoCinghia.Size = New System.Drawing.Size(1436, 254)
        Me.GrdTipoCinghia.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 62)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 27)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "Sezione"
        '
        'FrmTabellaPotenzeCinghie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSeaGreen
        Me.ClientSize = New System.Drawing.Size(1482, 716)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmbTipoCinghia)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmTabellaPotenzeCinghie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tabella Potenze Cinghie"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.GrdPotenze, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.GrdPotenzaControlla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.GrdCoefficienti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoefficientiCinghieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetCinghieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetCinghie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrdPotenzaBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PotenzaBaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.GrdCoefficienti8980, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrdTipoCinghia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents CmdChiudi As System.Windows.Forms.Button
    Private WithEvents CdmCalcola As System.Windows.Forms.Button
    Private WithEvents CmbTipoCinghia As System.Windows.Forms.ComboBox
    Private WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Panel2 As System.Windows.Forms.Panel
    Private WithEvents OpzPotenzaAddizionale As System.Windows.Forms.RadioButton
    Private WithEvents OpzPotenzaBase As System.Windows.Forms.RadioButton
    Private WithEvents TabControl1 As System.Windows.Forms.TabControl
    Private WithEvents TabPage1 As System.Windows.Forms.TabPage
    Private WithEvents GrdPotenze As System.Windows.Forms.DataGridView
    Private WithEvents TabPage2 As System.Windows.Forms.TabPage
    Private WithEvents GrdPotenzaBase As System.Windows.Forms.DataGridView
    Private WithEvents PotenzaBaseBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents DataSetCinghie As CalcoliMeccanici.DataSetCinghie
    Private WithEvents CmdCalcolaCoefficienti As System.Windows.Forms.Button
    Private WithEvents GrdCoefficienti As System.Windows.Forms.DataGridView
    Private WithEvents CoefficientiCinghieBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents DataSetCinghieBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents GrdPotenzaControlla As System.Windows.Forms.DataGridView
    Private WithEvents Panel3 As System.Windows.Forms.Panel
    Private WithEvents OpzSingola As System.Windows.Forms.RadioButton
    Private WithEvents OpzTutte As System.Windows.Forms.RadioButton
    Private WithEvents CmbTipoSezione As System.Windows.Forms.ComboBox
    Private WithEvents TabPage3 As System.Windows.Forms.TabPage
    Private WithEvents GrdTipoCinghia As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CodiceTipoSezione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumeroGiriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiametroDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PotenzaBaseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents CmdSalva As System.Windows.Forms.Button
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents GrdCoefficienti8980 As System.Windows.Forms.DataGridView
    Friend WithEvents CodiceSezioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
