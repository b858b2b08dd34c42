<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmArchiviSezioni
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
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CmbTipoCinghia = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.EtiArea = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.EtiGraficoSezione = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.EtiLunghezzaPrimtiva = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EtiDminimo = New System.Windows.Forms.Label()
        Me.EtiBasePrimitiva = New System.Windows.Forms.Label()
        Me.EtiAltezza = New System.Windows.Forms.Label()
        Me.EtiBaseMaggiore = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EtiMassalineica = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EtiDMassimo = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.EtiAngolo = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.EtiNomeTipoCinghia = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EtiDiffLe = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(281, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 27)
        Me.Label9.TabIndex = 65
        Me.Label9.Text = "Sezione"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmbTipoCinghia
        '
        Me.CmbTipoCinghia.FormattingEnabled = True
        Me.CmbTipoCinghia.Items.AddRange(New Object() {"Z", "A", "B", "C", "D", "E", "F", "SPZ", "SPA", "SPB", "SPC", "3V", "5V", "8V"})
        Me.CmbTipoCinghia.Location = New System.Drawing.Point(396, 80)
        Me.CmbTipoCinghia.Name = "CmbTipoCinghia"
        Me.CmbTipoCinghia.Size = New System.Drawing.Size(167, 28)
        Me.CmbTipoCinghia.TabIndex = 64
        Me.CmbTipoCinghia.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(577, 29)
        Me.Panel1.TabIndex = 63
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button1.Location = New System.Drawing.Point(0, 0)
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
        Me.CmdChiudi.Location = New System.Drawing.Point(465, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(110, 27)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(14, 319)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(78, 20)
        Me.Label47.TabIndex = 63
        Me.Label47.Text = "Area"
        '
        'EtiArea
        '
        Me.EtiArea.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiArea.Location = New System.Drawing.Point(110, 319)
        Me.EtiArea.Name = "EtiArea"
        Me.EtiArea.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.EtiArea.Size = New System.Drawing.Size(69, 22)
        Me.EtiArea.TabIndex = 62
        Me.EtiArea.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(14, 184)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(105, 20)
        Me.Label17.TabIndex = 59
        Me.Label17.Text = "D minimo"
        '
        'EtiGraficoSezione
        '
        Me.EtiGraficoSezione.BackColor = System.Drawing.SystemColors.Info
        Me.EtiGraficoSezione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiGraficoSezione.Location = New System.Drawing.Point(270, 118)
        Me.EtiGraficoSezione.Name = "EtiGraficoSezione"
        Me.EtiGraficoSezione.Size = New System.Drawing.Size(293, 221)
        Me.EtiGraficoSezione.TabIndex = 54
        Me.EtiGraficoSezione.Text = "Sezione"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(14, 209)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(105, 20)
        Me.Label15.TabIndex = 60
        Me.Label15.Text = "D Massimo"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(14, 131)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(105, 20)
        Me.Label16.TabIndex = 58
        Me.Label16.Text = "Base Prim."
        '
        'EtiLunghezzaPrimtiva
        '
        Me.EtiLunghezzaPrimtiva.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiLunghezzaPrimtiva.Location = New System.Drawing.Point(133, 263)
        Me.EtiLunghezzaPrimtiva.Name = "EtiLunghezzaPrimtiva"
        Me.EtiLunghezzaPrimtiva.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.EtiLunghezzaPrimtiva.Size = New System.Drawing.Size(46, 22)
        Me.EtiLunghezzaPrimtiva.TabIndex = 55
        Me.EtiLunghezzaPrimtiva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(14, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 20)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "Base Mag."
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(14, 105)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 20)
        Me.Label13.TabIndex = 57
        Me.Label13.Text = "Altezza"
        '
        'EtiDminimo
        '
        Me.EtiDminimo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDminimo.Location = New System.Drawing.Point(133, 184)
        Me.EtiDminimo.Name = "EtiDminimo"
        Me.EtiDminimo.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.EtiDminimo.Size = New System.Drawing.Size(46, 22)
        Me.EtiDminimo.TabIndex = 26
        Me.EtiDminimo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiBasePrimitiva
        '
        Me.EtiBasePrimitiva.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiBasePrimitiva.Location = New System.Drawing.Point(133, 131)
        Me.EtiBasePrimitiva.Name = "EtiBasePrimitiva"
        Me.EtiBasePrimitiva.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.EtiBasePrimitiva.Size = New System.Drawing.Size(46, 22)
        Me.EtiBasePrimitiva.TabIndex = 27
        Me.EtiBasePrimitiva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAltezza
        '
        Me.EtiAltezza.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAltezza.Location = New System.Drawing.Point(133, 105)
        Me.EtiAltezza.Name = "EtiAltezza"
        Me.EtiAltezza.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.EtiAltezza.Size = New System.Drawing.Size(46, 22)
        Me.EtiAltezza.TabIndex = 30
        Me.EtiAltezza.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiBaseMaggiore
        '
        Me.EtiBaseMaggiore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiBaseMaggiore.Location = New System.Drawing.Point(133, 80)
        Me.EtiBaseMaggiore.Name = "EtiBaseMaggiore"
        Me.EtiBaseMaggiore.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.EtiBaseMaggiore.Size = New System.Drawing.Size(46, 22)
        Me.EtiBaseMaggiore.TabIndex = 24
        Me.EtiBaseMaggiore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(14, 291)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(105, 20)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "Mas. Lineica"
        '
        'EtiMassalineica
        '
        Me.EtiMassalineica.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiMassalineica.Location = New System.Drawing.Point(133, 291)
        Me.EtiMassalineica.Name = "EtiMassalineica"
        Me.EtiMassalineica.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.EtiMassalineica.Size = New System.Drawing.Size(46, 22)
        Me.EtiMassalineica.TabIndex = 72
        Me.EtiMassalineica.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(14, 264)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(105, 20)
        Me.Label8.TabIndex = 75
        Me.Label8.Text = "Lung.  Rif."
        '
        'EtiDMassimo
        '
        Me.EtiDMassimo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDMassimo.Location = New System.Drawing.Point(133, 210)
        Me.EtiDMassimo.Name = "EtiDMassimo"
        Me.EtiDMassimo.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.EtiDMassimo.Size = New System.Drawing.Size(46, 22)
        Me.EtiDMassimo.TabIndex = 74
        Me.EtiDMassimo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(14, 237)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 20)
        Me.Label11.TabIndex = 77
        Me.Label11.Text = "Angolo"
        '
        'EtiAngolo
        '
        Me.EtiAngolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAngolo.Location = New System.Drawing.Point(133, 237)
        Me.EtiAngolo.Name = "EtiAngolo"
        Me.EtiAngolo.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.EtiAngolo.Size = New System.Drawing.Size(46, 22)
        Me.EtiAngolo.TabIndex = 76
        Me.EtiAngolo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(185, 237)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 20)
        Me.Label2.TabIndex = 78
        Me.Label2.Text = "gradi"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(185, 209)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 20)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "mm"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(185, 157)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 20)
        Me.Label7.TabIndex = 80
        Me.Label7.Text = "mm"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(185, 131)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 20)
        Me.Label10.TabIndex = 81
        Me.Label10.Text = "mm"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(185, 105)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 20)
        Me.Label12.TabIndex = 82
        Me.Label12.Text = "mm"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(185, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 20)
        Me.Label14.TabIndex = 83
        Me.Label14.Text = "mm"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(185, 319)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(57, 20)
        Me.Label18.TabIndex = 84
        Me.Label18.Text = "mm2"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(185, 264)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(57, 20)
        Me.Label19.TabIndex = 85
        Me.Label19.Text = "mm"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(266, 42)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(109, 27)
        Me.Label20.TabIndex = 86
        Me.Label20.Text = "Tipo Cinghia"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiNomeTipoCinghia
        '
        Me.EtiNomeTipoCinghia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiNomeTipoCinghia.Location = New System.Drawing.Point(392, 42)
        Me.EtiNomeTipoCinghia.Name = "EtiNomeTipoCinghia"
        Me.EtiNomeTipoCinghia.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.EtiNomeTipoCinghia.Size = New System.Drawing.Size(171, 22)
        Me.EtiNomeTipoCinghia.TabIndex = 87
        Me.EtiNomeTipoCinghia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(14, 157)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 20)
        Me.Label1.TabIndex = 88
        Me.Label1.Text = "Diff Le"
        '
        'EtiDiffLe
        '
        Me.EtiDiffLe.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiffLe.Location = New System.Drawing.Point(133, 157)
        Me.EtiDiffLe.Name = "EtiDiffLe"
        Me.EtiDiffLe.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.EtiDiffLe.Size = New System.Drawing.Size(46, 22)
        Me.EtiDiffLe.TabIndex = 89
        Me.EtiDiffLe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(183, 291)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 20)
        Me.Label3.TabIndex = 90
        Me.Label3.Text = "kg/m"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(185, 184)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(57, 20)
        Me.Label21.TabIndex = 91
        Me.Label21.Text = "mm"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrmArchiviSezioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSeaGreen
        Me.ClientSize = New System.Drawing.Size(577, 356)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.EtiDiffLe)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EtiNomeTipoCinghia)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.EtiAngolo)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.EtiDMassimo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.EtiMassalineica)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.EtiArea)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.CmbTipoCinghia)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.EtiGraficoSezione)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.EtiLunghezzaPrimtiva)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.EtiBaseMaggiore)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.EtiAltezza)
        Me.Controls.Add(Me.EtiDminimo)
        Me.Controls.Add(Me.EtiBasePrimitiva)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmArchiviSezioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Archivi Sezioni"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents CmbTipoCinghia As System.Windows.Forms.ComboBox
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents CmdChiudi As System.Windows.Forms.Button
    Private WithEvents Label47 As System.Windows.Forms.Label
    Private WithEvents EtiArea As System.Windows.Forms.Label
    Private WithEvents Label17 As System.Windows.Forms.Label
    Private WithEvents EtiGraficoSezione As System.Windows.Forms.Label
    Private WithEvents Label15 As System.Windows.Forms.Label
    Private WithEvents Label16 As System.Windows.Forms.Label
    Private WithEvents EtiLunghezzaPrimtiva As System.Windows.Forms.Label
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents Label13 As System.Windows.Forms.Label
    Private WithEvents EtiDminimo As System.Windows.Forms.Label
    Private WithEvents EtiBasePrimitiva As System.Windows.Forms.Label
    Private WithEvents EtiAltezza As System.Windows.Forms.Label
    Private WithEvents EtiBaseMaggiore As System.Windows.Forms.Label
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents EtiMassalineica As System.Windows.Forms.Label
    Private WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents EtiDMassimo As System.Windows.Forms.Label
    Private WithEvents Label11 As System.Windows.Forms.Label
    Private WithEvents EtiAngolo As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents Label10 As System.Windows.Forms.Label
    Private WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents Label14 As System.Windows.Forms.Label
    Private WithEvents Label18 As System.Windows.Forms.Label
    Private WithEvents Label19 As System.Windows.Forms.Label
    Private WithEvents Label20 As System.Windows.Forms.Label
    Private WithEvents EtiNomeTipoCinghia As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents EtiDiffLe As System.Windows.Forms.Label
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents Label21 As System.Windows.Forms.Label
End Class
