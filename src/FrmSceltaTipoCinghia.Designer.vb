<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSceltaTipoCinghia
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
        Me.GraficoScelta = New System.Windows.Forms.PictureBox()
        Me.CdmCalcola = New System.Windows.Forms.Button()
        Me.CmdDisegna = New System.Windows.Forms.Button()
        Me.TxtPotenza = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtNumeroGiri = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EtiPosiY = New System.Windows.Forms.Label()
        Me.StampaDocumento = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdInserisci = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.EtiXmax = New System.Windows.Forms.Label()
        Me.EtiLarghezza = New System.Windows.Forms.Label()
        Me.EtiAltezza = New System.Windows.Forms.Label()
        Me.EtiYmax = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtTipoCinghia = New System.Windows.Forms.TextBox()
        Me.EtiTipoCinghia = New System.Windows.Forms.Label()
        Me.EtiNomeTipoCinghia = New System.Windows.Forms.Label()
        CType(Me.GraficoScelta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GraficoScelta
        '
        Me.GraficoScelta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GraficoScelta.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GraficoScelta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GraficoScelta.Location = New System.Drawing.Point(202, 41)
        Me.GraficoScelta.Name = "GraficoScelta"
        Me.GraficoScelta.Size = New System.Drawing.Size(800, 500)
        Me.GraficoScelta.TabIndex = 0
        Me.GraficoScelta.TabStop = False
        '
        'CdmCalcola
        '
        Me.CdmCalcola.BackColor = System.Drawing.SystemColors.Control
        Me.CdmCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CdmCalcola.Location = New System.Drawing.Point(0, 0)
        Me.CdmCalcola.Name = "CdmCalcola"
        Me.CdmCalcola.Size = New System.Drawing.Size(110, 30)
        Me.CdmCalcola.TabIndex = 0
        Me.CdmCalcola.Text = "Calcola"
        Me.CdmCalcola.UseVisualStyleBackColor = False
        '
        'CmdDisegna
        '
        Me.CmdDisegna.BackColor = System.Drawing.SystemColors.Control
        Me.CmdDisegna.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdDisegna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdDisegna.Location = New System.Drawing.Point(110, 0)
        Me.CmdDisegna.Name = "CmdDisegna"
        Me.CmdDisegna.Size = New System.Drawing.Size(110, 30)
        Me.CmdDisegna.TabIndex = 1
        Me.CmdDisegna.Text = "Disegna"
        Me.CmdDisegna.UseVisualStyleBackColor = False
        '
        'TxtPotenza
        '
        Me.TxtPotenza.Location = New System.Drawing.Point(95, 96)
        Me.TxtPotenza.Name = "TxtPotenza"
        Me.TxtPotenza.Size = New System.Drawing.Size(52, 26)
        Me.TxtPotenza.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Potenza"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Numero  giri"
        '
        'TxtNumeroGiri
        '
        Me.TxtNumeroGiri.Location = New System.Drawing.Point(95, 128)
        Me.TxtNumeroGiri.Name = "TxtNumeroGiri"
        Me.TxtNumeroGiri.Size = New System.Drawing.Size(52, 26)
        Me.TxtNumeroGiri.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(159, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "kW"
        '
        'EtiPosiY
        '
        Me.EtiPosiY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EtiPosiY.BackColor = System.Drawing.Color.Transparent
        Me.EtiPosiY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiPosiY.Location = New System.Drawing.Point(940, 3)
        Me.EtiPosiY.Name = "EtiPosiY"
        Me.EtiPosiY.Size = New System.Drawing.Size(66, 16)
        Me.EtiPosiY.TabIndex = 20
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdInserisci)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Controls.Add(Me.CmdDisegna)
        Me.Panel1.Controls.Add(Me.CdmCalcola)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1010, 32)
        Me.Panel1.TabIndex = 0
        '
        'CmdInserisci
        '
        Me.CmdInserisci.BackColor = System.Drawing.SystemColors.Control
        Me.CmdInserisci.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdInserisci.Location = New System.Drawing.Point(788, 0)
        Me.CmdInserisci.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdInserisci.Name = "CmdInserisci"
        Me.CmdInserisci.Size = New System.Drawing.Size(110, 30)
        Me.CmdInserisci.TabIndex = 6
        Me.CmdInserisci.Text = "Inserisci"
        Me.CmdInserisci.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button1.Location = New System.Drawing.Point(220, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 30)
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
        Me.CmdChiudi.Location = New System.Drawing.Point(898, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(110, 30)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'EtiXmax
        '
        Me.EtiXmax.AccessibleRole = System.Windows.Forms.AccessibleRole.OutlineButton
        Me.EtiXmax.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiXmax.Location = New System.Drawing.Point(12, 307)
        Me.EtiXmax.Name = "EtiXmax"
        Me.EtiXmax.Size = New System.Drawing.Size(42, 16)
        Me.EtiXmax.TabIndex = 24
        Me.EtiXmax.Text = "Potenza"
        Me.EtiXmax.Visible = False
        '
        'EtiLarghezza
        '
        Me.EtiLarghezza.AccessibleRole = System.Windows.Forms.AccessibleRole.OutlineButton
        Me.EtiLarghezza.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiLarghezza.Location = New System.Drawing.Point(10, 335)
        Me.EtiLarghezza.Name = "EtiLarghezza"
        Me.EtiLarghezza.Size = New System.Drawing.Size(42, 16)
        Me.EtiLarghezza.TabIndex = 25
        Me.EtiLarghezza.Text = "Potenza"
        Me.EtiLarghezza.Visible = False
        '
        'EtiAltezza
        '
        Me.EtiAltezza.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAltezza.Location = New System.Drawing.Point(69, 307)
        Me.EtiAltezza.Name = "EtiAltezza"
        Me.EtiAltezza.Size = New System.Drawing.Size(42, 16)
        Me.EtiAltezza.TabIndex = 26
        Me.EtiAltezza.Text = "Potenza"
        Me.EtiAltezza.Visible = False
        '
        'EtiYmax
        '
        Me.EtiYmax.AccessibleRole = System.Windows.Forms.AccessibleRole.OutlineButton
        Me.EtiYmax.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiYmax.Location = New System.Drawing.Point(69, 335)
        Me.EtiYmax.Name = "EtiYmax"
        Me.EtiYmax.Size = New System.Drawing.Size(42, 16)
        Me.EtiYmax.TabIndex = 27
        Me.EtiYmax.Text = "Potenza"
        Me.EtiYmax.Visible = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(152, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 20)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "rpm"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(10, 161)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 16)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Tipo Cinghia"
        '
        'TxtTipoCinghia
        '
        Me.TxtTipoCinghia.Enabled = False
        Me.TxtTipoCinghia.Location = New System.Drawing.Point(102, 212)
        Me.TxtTipoCinghia.Name = "TxtTipoCinghia"
        Me.TxtTipoCinghia.Size = New System.Drawing.Size(52, 26)
        Me.TxtTipoCinghia.TabIndex = 30
        Me.TxtTipoCinghia.Visible = False
        '
        'EtiTipoCinghia
        '
        Me.EtiTipoCinghia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoCinghia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiTipoCinghia.Location = New System.Drawing.Point(95, 161)
        Me.EtiTipoCinghia.Name = "EtiTipoCinghia"
        Me.EtiTipoCinghia.Size = New System.Drawing.Size(52, 22)
        Me.EtiTipoCinghia.TabIndex = 31
        '
        'EtiNomeTipoCinghia
        '
        Me.EtiNomeTipoCinghia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiNomeTipoCinghia.Location = New System.Drawing.Point(10, 48)
        Me.EtiNomeTipoCinghia.Name = "EtiNomeTipoCinghia"
        Me.EtiNomeTipoCinghia.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.EtiNomeTipoCinghia.Size = New System.Drawing.Size(171, 22)
        Me.EtiNomeTipoCinghia.TabIndex = 89
        Me.EtiNomeTipoCinghia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrmSceltaTipoCinghia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1010, 547)
        Me.Controls.Add(Me.EtiNomeTipoCinghia)
        Me.Controls.Add(Me.EtiTipoCinghia)
        Me.Controls.Add(Me.TxtTipoCinghia)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.EtiYmax)
        Me.Controls.Add(Me.EtiAltezza)
        Me.Controls.Add(Me.EtiLarghezza)
        Me.Controls.Add(Me.EtiXmax)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.EtiPosiY)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtNumeroGiri)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtPotenza)
        Me.Controls.Add(Me.GraficoScelta)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSceltaTipoCinghia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scelta Tipo Cinchia"
        CType(Me.GraficoScelta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents CdmCalcola As System.Windows.Forms.Button
    Private WithEvents CmdDisegna As System.Windows.Forms.Button
    Private WithEvents TxtPotenza As System.Windows.Forms.TextBox
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents TxtNumeroGiri As System.Windows.Forms.TextBox
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents EtiPosiY As System.Windows.Forms.Label
    Private WithEvents StampaDocumento As System.Drawing.Printing.PrintDocument
    Private WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents CmdChiudi As System.Windows.Forms.Button
    Private WithEvents EtiXmax As System.Windows.Forms.Label
    Private WithEvents EtiLarghezza As System.Windows.Forms.Label
    Private WithEvents EtiAltezza As System.Windows.Forms.Label
    Private WithEvents EtiYmax As System.Windows.Forms.Label
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents TxtTipoCinghia As System.Windows.Forms.TextBox
    Private WithEvents GraficoScelta As System.Windows.Forms.PictureBox
    Private WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents EtiTipoCinghia As System.Windows.Forms.Label
    Private WithEvents CmdInserisci As System.Windows.Forms.Button
    Private WithEvents EtiNomeTipoCinghia As System.Windows.Forms.Label
End Class
