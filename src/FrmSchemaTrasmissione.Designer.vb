<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSchemaTrasmissione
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
        Me.PtbTrafficoSchema = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdChiude = New System.Windows.Forms.Button()
        CType(Me.PtbTrafficoSchema, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PtbTrafficoSchema
        '
        Me.PtbTrafficoSchema.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PtbTrafficoSchema.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PtbTrafficoSchema.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PtbTrafficoSchema.Location = New System.Drawing.Point(13, 49)
        Me.PtbTrafficoSchema.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PtbTrafficoSchema.Name = "PtbTrafficoSchema"
        Me.PtbTrafficoSchema.Size = New System.Drawing.Size(974, 416)
        Me.PtbTrafficoSchema.TabIndex = 0
        Me.PtbTrafficoSchema.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CmdChiude)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 40)
        Me.Panel1.TabIndex = 2
        '
        'CmdChiude
        '
        Me.CmdChiude.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiude.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiude.Location = New System.Drawing.Point(816, 0)
        Me.CmdChiude.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.CmdChiude.Name = "CmdChiude"
        Me.CmdChiude.Size = New System.Drawing.Size(180, 36)
        Me.CmdChiude.TabIndex = 0
        Me.CmdChiude.Text = "Chiudi"
        Me.CmdChiude.UseVisualStyleBackColor = False
        '
        'FrmSchemaTrasmissione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 478)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PtbTrafficoSchema)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "FrmSchemaTrasmissione"
        Me.Text = "Schema Trasmissione"
        CType(Me.PtbTrafficoSchema, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents PtbTrafficoSchema As System.Windows.Forms.PictureBox
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents CmdChiude As System.Windows.Forms.Button
End Class
