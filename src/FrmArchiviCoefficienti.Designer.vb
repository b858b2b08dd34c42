<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmArchiviCoefficienti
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GrdCoefficienti8980 = New System.Windows.Forms.DataGridView()
        Me.NomeSezione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        CType(Me.GrdCoefficienti8980, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GrdCoefficienti8980
        '
        Me.GrdCoefficienti8980.AllowUserToAddRows = False
        Me.GrdCoefficienti8980.AllowUserToDeleteRows = False
        Me.GrdCoefficienti8980.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdCoefficienti8980.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdCoefficienti8980.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomeSezione, Me.C1, Me.C2, Me.C3, Me.C4})
        Me.GrdCoefficienti8980.Location = New System.Drawing.Point(13, 77)
        Me.GrdCoefficienti8980.Margin = New System.Windows.Forms.Padding(4)
        Me.GrdCoefficienti8980.Name = "GrdCoefficienti8980"
        Me.GrdCoefficienti8980.RowTemplate.Height = 24
        Me.GrdCoefficienti8980.Size = New System.Drawing.Size(857, 284)
        Me.GrdCoefficienti8980.TabIndex = 7
        '
        'NomeSezione
        '
        Me.NomeSezione.DataPropertyName = "NomeSezione"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NomeSezione.DefaultCellStyle = DataGridViewCellStyle1
        Me.NomeSezione.HeaderText = "Nome"
        Me.NomeSezione.Name = "NomeSezione"
        Me.NomeSezione.ReadOnly = True
        Me.NomeSezione.Width = 80
        '
        'C1
        '
        Me.C1.DataPropertyName = "C1"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N6"
        DataGridViewCellStyle2.NullValue = Nothing
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.C1.DefaultCellStyle = DataGridViewCellStyle2
        Me.C1.HeaderText = "C1"
        Me.C1.Name = "C1"
        Me.C1.ReadOnly = True
        Me.C1.Width = 160
        '
        'C2
        '
        Me.C2.DataPropertyName = "C2"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N6"
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.C2.DefaultCellStyle = DataGridViewCellStyle3
        Me.C2.HeaderText = "C2"
        Me.C2.Name = "C2"
        Me.C2.ReadOnly = True
        Me.C2.Width = 160
        '
        'C3
        '
        Me.C3.DataPropertyName = "C3"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "E6"
        DataGridViewCellStyle4.NullValue = Nothing
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.C3.DefaultCellStyle = DataGridViewCellStyle4
        Me.C3.HeaderText = "C3"
        Me.C3.Name = "C3"
        Me.C3.ReadOnly = True
        Me.C3.Width = 160
        '
        'C4
        '
        Me.C4.DataPropertyName = "C4"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N6"
        DataGridViewCellStyle5.NullValue = Nothing
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.C4.DefaultCellStyle = DataGridViewCellStyle5
        Me.C4.HeaderText = "C4"
        Me.C4.Name = "C4"
        Me.C4.ReadOnly = True
        Me.C4.Width = 160
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(877, 39)
        Me.Panel1.TabIndex = 8
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(737, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(138, 37)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'FrmArchiviCoefficienti
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(877, 371)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GrdCoefficienti8980)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmArchiviCoefficienti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmArchiviCoefficienti"
        CType(Me.GrdCoefficienti8980, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents GrdCoefficienti8980 As System.Windows.Forms.DataGridView
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents NomeSezione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C4 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
