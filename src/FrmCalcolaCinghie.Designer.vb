Partial Class FrmCalcolaCinghie
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata solo in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CmdChiude = New System.Windows.Forms.Button()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtGiriDM = New System.Windows.Forms.TextBox()
        Me.EtiPotenzaBase = New System.Windows.Forms.Label()
        Me.TxtInterasse = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtRapportoTrasm = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtGiriDC = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.EtiNumeroCinghie = New System.Windows.Forms.Label()
        Me.EtiPotenzaCorretta = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtPotenza = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Motrice = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.EtiInterasse = New System.Windows.Forms.Label()
        Me.RisultatiCinghiaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetCinghie = New CalcoliMeccanici.DataSetCinghie()
        Me.EtiTmin = New System.Windows.Forms.Label()
        Me.EtiVelCinghia = New System.Windows.Forms.Label()
        Me.EtiTMag = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.EtiAngolo2 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.EtiAngolo1 = New System.Windows.Forms.Label()
        Me.EtiDiamCondotta = New System.Windows.Forms.Label()
        Me.EtiDiamMotrice = New System.Windows.Forms.Label()
        Me.EtiRapportoTrasmEffettivo = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.EtiTipoCinghia = New System.Windows.Forms.Label()
        Me.EtiPotenzaEffettiva = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TxtRendimento = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.CmdApriServizio = New System.Windows.Forms.Button()
        Me.TxtFattoreServizio = New System.Windows.Forms.TextBox()
        Me.CmdSCegliTipo = New System.Windows.Forms.Button()
        Me.GruppoDati = New System.Windows.Forms.GroupBox()
        Me.TxtPercRappTrasm = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TxtPercInterasse = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Ck_n2_i = New System.Windows.Forms.RadioButton()
        Me.Ck_n1_i = New System.Windows.Forms.RadioButton()
        Me.Ck_n1_n2 = New System.Windows.Forms.RadioButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TxtDeltaInterasse = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.EtiDiametroMaxDC = New System.Windows.Forms.Label()
        Me.EtiDiametroMaxDM = New System.Windows.Forms.Label()
        Me.EtiInterasseMassimo = New System.Windows.Forms.Label()
        Me.EtiInterasseMInimo = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdProva = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.EtiNomeTipoCinghia = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.EtiCodiceCinghia = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.EtiCalfa = New System.Windows.Forms.Label()
        Me.EtiCL = New System.Windows.Forms.Label()
        Me.EtiPotenzaAddizionale = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.GrdRisultati = New System.Windows.Forms.DataGridView()
        Me.NumeroDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Diametro1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Diametro2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RapportoTrasmCalcolatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeTipoSezione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceCinghiaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InterasseCalcolatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LunghezzaPrimitivaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PotenzaBaseUNI8980 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PotenzaAddizionaleUNI8980 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PotenzaTotale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CoeffCL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeroCinghie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RapportoRapportiTrasmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RapportoInterassiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMagMax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vper = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArchiviToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnusezioni = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuDiametri = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuLunghezze = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuCoefficienti = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuPotenze = New System.Windows.Forms.ToolStripMenuItem()
        Me.StampeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GrdRisultatoRaggruppato = New System.Windows.Forms.DataGridView()
        Me.Sezione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Numero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Motrice.SuspendLayout()
        CType(Me.RisultatiCinghiaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetCinghie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GruppoDati.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.GrdRisultati, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.GrdRisultatoRaggruppato, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CmdChiude
        '
        Me.CmdChiude.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiude.Location = New System.Drawing.Point(947, 0)
        Me.CmdChiude.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiude.Name = "CmdChiude"
        Me.CmdChiude.Size = New System.Drawing.Size(111, 30)
        Me.CmdChiude.TabIndex = 3
        Me.CmdChiude.Text = "Chiude"
        Me.CmdChiude.UseVisualStyleBackColor = True
        '
        'CmdCalcola
        '
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.Location = New System.Drawing.Point(268, 0)
        Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(111, 30)
        Me.CmdCalcola.TabIndex = 2
        Me.CmdCalcola.Text = "Calcola"
        Me.CmdCalcola.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(11, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 22)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Ruota Motrice"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 240)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(182, 23)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Numero giri motrice n1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtGiriDM
        '
        Me.TxtGiriDM.BackColor = System.Drawing.Color.White
        Me.TxtGiriDM.Location = New System.Drawing.Point(198, 243)
        Me.TxtGiriDM.Name = "TxtGiriDM"
        Me.TxtGiriDM.Size = New System.Drawing.Size(53, 27)
        Me.TxtGiriDM.TabIndex = 10
        Me.TxtGiriDM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EtiPotenzaBase
        '
        Me.EtiPotenzaBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPotenzaBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiPotenzaBase.Location = New System.Drawing.Point(138, 24)
        Me.EtiPotenzaBase.Name = "EtiPotenzaBase"
        Me.EtiPotenzaBase.Size = New System.Drawing.Size(55, 22)
        Me.EtiPotenzaBase.TabIndex = 6
        Me.EtiPotenzaBase.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtInterasse
        '
        Me.TxtInterasse.Location = New System.Drawing.Point(164, 148)
        Me.TxtInterasse.Name = "TxtInterasse"
        Me.TxtInterasse.Size = New System.Drawing.Size(53, 27)
        Me.TxtInterasse.TabIndex = 5
        Me.TxtInterasse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(11, 148)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 20)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Interasse I"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(13, 308)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(185, 27)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Rapporto  trasmissione i"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtRapportoTrasm
        '
        Me.TxtRapportoTrasm.Location = New System.Drawing.Point(198, 306)
        Me.TxtRapportoTrasm.Name = "TxtRapportoTrasm"
        Me.TxtRapportoTrasm.Size = New System.Drawing.Size(53, 27)
        Me.TxtRapportoTrasm.TabIndex = 12
        Me.TxtRapportoTrasm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 276)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(188, 19)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Numero giri condotta n2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtGiriDC
        '
        Me.TxtGiriDC.Enabled = False
        Me.TxtGiriDC.Location = New System.Drawing.Point(198, 273)
        Me.TxtGiriDC.Name = "TxtGiriDC"
        Me.TxtGiriDC.Size = New System.Drawing.Size(53, 27)
        Me.TxtGiriDC.TabIndex = 11
        Me.TxtGiriDC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(11, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 22)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Ruota Condotta"
        '
        'EtiNumeroCinghie
        '
        Me.EtiNumeroCinghie.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EtiNumeroCinghie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiNumeroCinghie.Location = New System.Drawing.Point(355, 125)
        Me.EtiNumeroCinghie.Name = "EtiNumeroCinghie"
        Me.EtiNumeroCinghie.Size = New System.Drawing.Size(55, 22)
        Me.EtiNumeroCinghie.TabIndex = 18
        Me.EtiNumeroCinghie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPotenzaCorretta
        '
        Me.EtiPotenzaCorretta.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPotenzaCorretta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiPotenzaCorretta.Location = New System.Drawing.Point(164, 88)
        Me.EtiPotenzaCorretta.Name = "EtiPotenzaCorretta"
        Me.EtiPotenzaCorretta.Size = New System.Drawing.Size(53, 22)
        Me.EtiPotenzaCorretta.TabIndex = 2
        Me.EtiPotenzaCorretta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(195, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 18)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "Ang. Avv."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(11, 28)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(147, 20)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "Potenza motore Pm"
        '
        'TxtPotenza
        '
        Me.TxtPotenza.Location = New System.Drawing.Point(164, 28)
        Me.TxtPotenza.Name = "TxtPotenza"
        Me.TxtPotenza.Size = New System.Drawing.Size(53, 27)
        Me.TxtPotenza.TabIndex = 0
        Me.TxtPotenza.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(220, 32)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 20)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "kW"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(254, 245)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 20)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "rpm"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(199, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(38, 20)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "kW"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(138, 43)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(55, 18)
        Me.Label25.TabIndex = 39
        Me.Label25.Text = "mm"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Motrice
        '
        Me.Motrice.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Motrice.Controls.Add(Me.Label26)
        Me.Motrice.Controls.Add(Me.Label48)
        Me.Motrice.Controls.Add(Me.Label47)
        Me.Motrice.Controls.Add(Me.Label27)
        Me.Motrice.Controls.Add(Me.Label23)
        Me.Motrice.Controls.Add(Me.Label17)
        Me.Motrice.Controls.Add(Me.Label16)
        Me.Motrice.Controls.Add(Me.Label9)
        Me.Motrice.Controls.Add(Me.EtiInterasse)
        Me.Motrice.Controls.Add(Me.EtiTmin)
        Me.Motrice.Controls.Add(Me.EtiVelCinghia)
        Me.Motrice.Controls.Add(Me.EtiTMag)
        Me.Motrice.Controls.Add(Me.Label42)
        Me.Motrice.Controls.Add(Me.EtiAngolo2)
        Me.Motrice.Controls.Add(Me.Label30)
        Me.Motrice.Controls.Add(Me.Label18)
        Me.Motrice.Controls.Add(Me.EtiAngolo1)
        Me.Motrice.Controls.Add(Me.EtiDiamCondotta)
        Me.Motrice.Controls.Add(Me.EtiDiamMotrice)
        Me.Motrice.Controls.Add(Me.Label1)
        Me.Motrice.Controls.Add(Me.Label25)
        Me.Motrice.Controls.Add(Me.Label7)
        Me.Motrice.Controls.Add(Me.EtiRapportoTrasmEffettivo)
        Me.Motrice.Location = New System.Drawing.Point(392, 228)
        Me.Motrice.Name = "Motrice"
        Me.Motrice.Size = New System.Drawing.Size(424, 186)
        Me.Motrice.TabIndex = 3
        Me.Motrice.TabStop = False
        Me.Motrice.Text = "Risultati geometria"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(243, 123)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(111, 22)
        Me.Label26.TabIndex = 65
        Me.Label26.Text = "Velocità m/s"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(258, 91)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(92, 22)
        Me.Label48.TabIndex = 64
        Me.Label48.Text = "T Condotto"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(260, 68)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(76, 22)
        Me.Label47.TabIndex = 63
        Me.Label47.Text = "T Motore"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(195, 151)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(37, 18)
        Me.Label27.TabIndex = 62
        Me.Label27.Text = "mm"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(349, 43)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 18)
        Me.Label23.TabIndex = 61
        Me.Label23.Text = "N"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(195, 43)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 18)
        Me.Label17.TabIndex = 58
        Me.Label17.Text = "gradi"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(138, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 18)
        Me.Label16.TabIndex = 57
        Me.Label16.Text = "Diam."
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(11, 150)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(121, 21)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "Interasse"
        '
        'EtiInterasse
        '
        Me.EtiInterasse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiInterasse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiInterasse.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.RisultatiCinghiaBindingSource, "RapportoTrasmCalcolato", True))
        Me.EtiInterasse.Location = New System.Drawing.Point(138, 149)
        Me.EtiInterasse.Name = "EtiInterasse"
        Me.EtiInterasse.Size = New System.Drawing.Size(55, 22)
        Me.EtiInterasse.TabIndex = 52
        Me.EtiInterasse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RisultatiCinghiaBindingSource
        '
        Me.RisultatiCinghiaBindingSource.DataMember = "RisultatiCinghia"
        Me.RisultatiCinghiaBindingSource.DataSource = Me.DataSetCinghie
        '
        'DataSetCinghie
        '
        Me.DataSetCinghie.DataSetName = "DataSetCinghie"
        Me.DataSetCinghie.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EtiTmin
        '
        Me.EtiTmin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTmin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiTmin.Location = New System.Drawing.Point(350, 90)
        Me.EtiTmin.Name = "EtiTmin"
        Me.EtiTmin.Size = New System.Drawing.Size(62, 22)
        Me.EtiTmin.TabIndex = 54
        Me.EtiTmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiVelCinghia
        '
        Me.EtiVelCinghia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiVelCinghia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiVelCinghia.Location = New System.Drawing.Point(357, 123)
        Me.EtiVelCinghia.Name = "EtiVelCinghia"
        Me.EtiVelCinghia.Size = New System.Drawing.Size(55, 22)
        Me.EtiVelCinghia.TabIndex = 55
        Me.EtiVelCinghia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiTMag
        '
        Me.EtiTMag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTMag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiTMag.Location = New System.Drawing.Point(350, 65)
        Me.EtiTMag.Name = "EtiTMag"
        Me.EtiTMag.Size = New System.Drawing.Size(62, 22)
        Me.EtiTMag.TabIndex = 56
        Me.EtiTMag.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(349, 23)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(55, 18)
        Me.Label42.TabIndex = 50
        Me.Label42.Text = "Tiri"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAngolo2
        '
        Me.EtiAngolo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAngolo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiAngolo2.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.RisultatiCinghiaBindingSource, "RapportoTrasmCalcolato", True))
        Me.EtiAngolo2.Location = New System.Drawing.Point(195, 90)
        Me.EtiAngolo2.Name = "EtiAngolo2"
        Me.EtiAngolo2.Size = New System.Drawing.Size(55, 22)
        Me.EtiAngolo2.TabIndex = 48
        Me.EtiAngolo2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(11, 123)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(121, 22)
        Me.Label30.TabIndex = 45
        Me.Label30.Text = "Rapp. Trasm."
        '
        'EtiAngolo1
        '
        Me.EtiAngolo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAngolo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiAngolo1.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.RisultatiCinghiaBindingSource, "RapportoTrasmCalcolato", True))
        Me.EtiAngolo1.Location = New System.Drawing.Point(195, 65)
        Me.EtiAngolo1.Name = "EtiAngolo1"
        Me.EtiAngolo1.Size = New System.Drawing.Size(55, 22)
        Me.EtiAngolo1.TabIndex = 47
        Me.EtiAngolo1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDiamCondotta
        '
        Me.EtiDiamCondotta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiamCondotta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiDiamCondotta.Location = New System.Drawing.Point(138, 90)
        Me.EtiDiamCondotta.Name = "EtiDiamCondotta"
        Me.EtiDiamCondotta.Size = New System.Drawing.Size(55, 22)
        Me.EtiDiamCondotta.TabIndex = 41
        Me.EtiDiamCondotta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDiamMotrice
        '
        Me.EtiDiamMotrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiamMotrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiDiamMotrice.Location = New System.Drawing.Point(138, 65)
        Me.EtiDiamMotrice.Name = "EtiDiamMotrice"
        Me.EtiDiamMotrice.Size = New System.Drawing.Size(55, 22)
        Me.EtiDiamMotrice.TabIndex = 44
        Me.EtiDiamMotrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiRapportoTrasmEffettivo
        '
        Me.EtiRapportoTrasmEffettivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiRapportoTrasmEffettivo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiRapportoTrasmEffettivo.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.RisultatiCinghiaBindingSource, "RapportoTrasmCalcolato", True))
        Me.EtiRapportoTrasmEffettivo.Location = New System.Drawing.Point(138, 123)
        Me.EtiRapportoTrasmEffettivo.Name = "EtiRapportoTrasmEffettivo"
        Me.EtiRapportoTrasmEffettivo.Size = New System.Drawing.Size(55, 22)
        Me.EtiRapportoTrasmEffettivo.TabIndex = 40
        Me.EtiRapportoTrasmEffettivo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(254, 277)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 20)
        Me.Label29.TabIndex = 41
        Me.Label29.Text = "rpm"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoCinghia
        '
        Me.EtiTipoCinghia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoCinghia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiTipoCinghia.Location = New System.Drawing.Point(350, 74)
        Me.EtiTipoCinghia.Name = "EtiTipoCinghia"
        Me.EtiTipoCinghia.Size = New System.Drawing.Size(60, 22)
        Me.EtiTipoCinghia.TabIndex = 55
        Me.EtiTipoCinghia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiPotenzaEffettiva
        '
        Me.EtiPotenzaEffettiva.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPotenzaEffettiva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiPotenzaEffettiva.Location = New System.Drawing.Point(138, 125)
        Me.EtiPotenzaEffettiva.Name = "EtiPotenzaEffettiva"
        Me.EtiPotenzaEffettiva.Size = New System.Drawing.Size(55, 22)
        Me.EtiPotenzaEffettiva.TabIndex = 38
        Me.EtiPotenzaEffettiva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(11, 24)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(118, 20)
        Me.Label31.TabIndex = 34
        Me.Label31.Text = "Potenza base"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(11, 117)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(132, 20)
        Me.Label32.TabIndex = 44
        Me.Label32.Text = "Rendimento"
        '
        'TxtRendimento
        '
        Me.TxtRendimento.Enabled = False
        Me.TxtRendimento.Location = New System.Drawing.Point(164, 117)
        Me.TxtRendimento.Name = "TxtRendimento"
        Me.TxtRendimento.Size = New System.Drawing.Size(53, 27)
        Me.TxtRendimento.TabIndex = 4
        Me.TxtRendimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(151, 20)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "Fattore Servizio  Fs"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(11, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(139, 20)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "Potenza corretta Pc"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(220, 89)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(35, 20)
        Me.Label33.TabIndex = 47
        Me.Label33.Text = "kW"
        '
        'CmdApriServizio
        '
        Me.CmdApriServizio.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdApriServizio.Location = New System.Drawing.Point(0, 0)
        Me.CmdApriServizio.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdApriServizio.Name = "CmdApriServizio"
        Me.CmdApriServizio.Size = New System.Drawing.Size(138, 30)
        Me.CmdApriServizio.TabIndex = 0
        Me.CmdApriServizio.Text = "&Fattore Servizio"
        Me.CmdApriServizio.UseVisualStyleBackColor = True
        '
        'TxtFattoreServizio
        '
        Me.TxtFattoreServizio.Location = New System.Drawing.Point(164, 58)
        Me.TxtFattoreServizio.Name = "TxtFattoreServizio"
        Me.TxtFattoreServizio.Size = New System.Drawing.Size(53, 27)
        Me.TxtFattoreServizio.TabIndex = 1
        Me.TxtFattoreServizio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CmdSCegliTipo
        '
        Me.CmdSCegliTipo.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSCegliTipo.Location = New System.Drawing.Point(138, 0)
        Me.CmdSCegliTipo.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdSCegliTipo.Name = "CmdSCegliTipo"
        Me.CmdSCegliTipo.Size = New System.Drawing.Size(130, 30)
        Me.CmdSCegliTipo.TabIndex = 1
        Me.CmdSCegliTipo.Text = "&Tipo Sezione"
        Me.CmdSCegliTipo.UseVisualStyleBackColor = True
        '
        'GruppoDati
        '
        Me.GruppoDati.Controls.Add(Me.TxtPercRappTrasm)
        Me.GruppoDati.Controls.Add(Me.Label28)
        Me.GruppoDati.Controls.Add(Me.Label40)
        Me.GruppoDati.Controls.Add(Me.Label4)
        Me.GruppoDati.Controls.Add(Me.TxtRapportoTrasm)
        Me.GruppoDati.Controls.Add(Me.TxtPercInterasse)
        Me.GruppoDati.Controls.Add(Me.Label2)
        Me.GruppoDati.Controls.Add(Me.TxtGiriDM)
        Me.GruppoDati.Controls.Add(Me.Label44)
        Me.GruppoDati.Controls.Add(Me.Label22)
        Me.GruppoDati.Controls.Add(Me.Label35)
        Me.GruppoDati.Controls.Add(Me.Label6)
        Me.GruppoDati.Controls.Add(Me.Panel2)
        Me.GruppoDati.Controls.Add(Me.Label29)
        Me.GruppoDati.Controls.Add(Me.Label19)
        Me.GruppoDati.Controls.Add(Me.TxtGiriDC)
        Me.GruppoDati.Controls.Add(Me.EtiPotenzaCorretta)
        Me.GruppoDati.Controls.Add(Me.Label3)
        Me.GruppoDati.Controls.Add(Me.TxtInterasse)
        Me.GruppoDati.Controls.Add(Me.Label32)
        Me.GruppoDati.Controls.Add(Me.Label34)
        Me.GruppoDati.Controls.Add(Me.TxtRendimento)
        Me.GruppoDati.Controls.Add(Me.TxtDeltaInterasse)
        Me.GruppoDati.Controls.Add(Me.TxtPotenza)
        Me.GruppoDati.Controls.Add(Me.TxtFattoreServizio)
        Me.GruppoDati.Controls.Add(Me.Label21)
        Me.GruppoDati.Controls.Add(Me.Label10)
        Me.GruppoDati.Controls.Add(Me.Label33)
        Me.GruppoDati.Controls.Add(Me.Label12)
        Me.GruppoDati.Controls.Add(Me.Label36)
        Me.GruppoDati.Location = New System.Drawing.Point(2, 70)
        Me.GruppoDati.Name = "GruppoDati"
        Me.GruppoDati.Size = New System.Drawing.Size(382, 344)
        Me.GruppoDati.TabIndex = 0
        Me.GruppoDati.TabStop = False
        Me.GruppoDati.Text = "Dati"
        '
        'TxtPercRappTrasm
        '
        Me.TxtPercRappTrasm.Location = New System.Drawing.Point(300, 308)
        Me.TxtPercRappTrasm.Name = "TxtPercRappTrasm"
        Me.TxtPercRappTrasm.Size = New System.Drawing.Size(49, 27)
        Me.TxtPercRappTrasm.TabIndex = 13
        Me.TxtPercRappTrasm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(352, 315)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 20)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "%"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(268, 312)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(24, 26)
        Me.Label40.TabIndex = 60
        Me.Label40.Text = "±"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtPercInterasse
        '
        Me.TxtPercInterasse.Location = New System.Drawing.Point(326, 149)
        Me.TxtPercInterasse.Name = "TxtPercInterasse"
        Me.TxtPercInterasse.Size = New System.Drawing.Size(30, 27)
        Me.TxtPercInterasse.TabIndex = 7
        Me.TxtPercInterasse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(355, 152)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(24, 20)
        Me.Label44.TabIndex = 55
        Me.Label44.Text = "%"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(223, 123)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(24, 20)
        Me.Label35.TabIndex = 52
        Me.Label35.Text = "%"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Ck_n2_i)
        Me.Panel2.Controls.Add(Me.Ck_n1_i)
        Me.Panel2.Controls.Add(Me.Ck_n1_n2)
        Me.Panel2.Location = New System.Drawing.Point(7, 186)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(365, 43)
        Me.Panel2.TabIndex = 9
        '
        'Ck_n2_i
        '
        Me.Ck_n2_i.AutoSize = True
        Me.Ck_n2_i.Location = New System.Drawing.Point(278, 9)
        Me.Ck_n2_i.Name = "Ck_n2_i"
        Me.Ck_n2_i.Size = New System.Drawing.Size(72, 24)
        Me.Ck_n2_i.TabIndex = 2
        Me.Ck_n2_i.Text = "n&2 + i"
        Me.Ck_n2_i.UseVisualStyleBackColor = True
        '
        'Ck_n1_i
        '
        Me.Ck_n1_i.AutoSize = True
        Me.Ck_n1_i.Checked = True
        Me.Ck_n1_i.Location = New System.Drawing.Point(8, 9)
        Me.Ck_n1_i.Name = "Ck_n1_i"
        Me.Ck_n1_i.Size = New System.Drawing.Size(72, 24)
        Me.Ck_n1_i.TabIndex = 0
        Me.Ck_n1_i.TabStop = True
        Me.Ck_n1_i.Text = "n&1 + i"
        Me.Ck_n1_i.UseVisualStyleBackColor = True
        '
        'Ck_n1_n2
        '
        Me.Ck_n1_n2.AutoSize = True
        Me.Ck_n1_n2.Location = New System.Drawing.Point(136, 9)
        Me.Ck_n1_n2.Name = "Ck_n1_n2"
        Me.Ck_n1_n2.Size = New System.Drawing.Size(86, 24)
        Me.Ck_n1_n2.TabIndex = 1
        Me.Ck_n1_n2.Text = "&n1 + n2"
        Me.Ck_n1_n2.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(218, 146)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 26)
        Me.Label34.TabIndex = 49
        Me.Label34.Text = "±"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtDeltaInterasse
        '
        Me.TxtDeltaInterasse.Location = New System.Drawing.Point(242, 149)
        Me.TxtDeltaInterasse.Name = "TxtDeltaInterasse"
        Me.TxtDeltaInterasse.Size = New System.Drawing.Size(44, 27)
        Me.TxtDeltaInterasse.TabIndex = 6
        Me.TxtDeltaInterasse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(289, 151)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(37, 20)
        Me.Label36.TabIndex = 40
        Me.Label36.Text = "mm"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(829, 203)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(150, 19)
        Me.Label20.TabIndex = 56
        Me.Label20.Text = "Ore Funzionam."
        '
        'EtiDiametroMaxDC
        '
        Me.EtiDiametroMaxDC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiametroMaxDC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiDiametroMaxDC.Location = New System.Drawing.Point(989, 142)
        Me.EtiDiametroMaxDC.Name = "EtiDiametroMaxDC"
        Me.EtiDiametroMaxDC.Size = New System.Drawing.Size(53, 22)
        Me.EtiDiametroMaxDC.TabIndex = 56
        Me.EtiDiametroMaxDC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDiametroMaxDM
        '
        Me.EtiDiametroMaxDM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiametroMaxDM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiDiametroMaxDM.Location = New System.Drawing.Point(989, 172)
        Me.EtiDiametroMaxDM.Name = "EtiDiametroMaxDM"
        Me.EtiDiametroMaxDM.Size = New System.Drawing.Size(53, 22)
        Me.EtiDiametroMaxDM.TabIndex = 55
        Me.EtiDiametroMaxDM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiInterasseMassimo
        '
        Me.EtiInterasseMassimo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiInterasseMassimo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiInterasseMassimo.Location = New System.Drawing.Point(989, 111)
        Me.EtiInterasseMassimo.Name = "EtiInterasseMassimo"
        Me.EtiInterasseMassimo.Size = New System.Drawing.Size(53, 22)
        Me.EtiInterasseMassimo.TabIndex = 54
        Me.EtiInterasseMassimo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiInterasseMInimo
        '
        Me.EtiInterasseMInimo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiInterasseMInimo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiInterasseMInimo.Location = New System.Drawing.Point(989, 79)
        Me.EtiInterasseMInimo.Name = "EtiInterasseMInimo"
        Me.EtiInterasseMInimo.Size = New System.Drawing.Size(53, 22)
        Me.EtiInterasseMInimo.TabIndex = 53
        Me.EtiInterasseMInimo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdSalva)
        Me.Panel1.Controls.Add(Me.CmdProva)
        Me.Panel1.Controls.Add(Me.CmdChiude)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.CmdSCegliTipo)
        Me.Panel1.Controls.Add(Me.CmdApriServizio)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1060, 32)
        Me.Panel1.TabIndex = 6
        '
        'CmdSalva
        '
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdSalva.Location = New System.Drawing.Point(836, 0)
        Me.CmdSalva.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(111, 30)
        Me.CmdSalva.TabIndex = 5
        Me.CmdSalva.Text = "Salva"
        Me.CmdSalva.UseVisualStyleBackColor = True
        '
        'CmdProva
        '
        Me.CmdProva.Location = New System.Drawing.Point(720, -1)
        Me.CmdProva.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdProva.Name = "CmdProva"
        Me.CmdProva.Size = New System.Drawing.Size(111, 31)
        Me.CmdProva.TabIndex = 4
        Me.CmdProva.Text = "Dati  prova"
        Me.CmdProva.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.EtiNomeTipoCinghia)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.EtiCodiceCinghia)
        Me.GroupBox4.Controls.Add(Me.EtiTipoCinghia)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.EtiCalfa)
        Me.GroupBox4.Controls.Add(Me.EtiCL)
        Me.GroupBox4.Controls.Add(Me.EtiPotenzaAddizionale)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.EtiPotenzaEffettiva)
        Me.GroupBox4.Controls.Add(Me.EtiPotenzaBase)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.EtiNumeroCinghie)
        Me.GroupBox4.Location = New System.Drawing.Point(392, 70)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(423, 158)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Risultati cinghia"
        '
        'EtiNomeTipoCinghia
        '
        Me.EtiNomeTipoCinghia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiNomeTipoCinghia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiNomeTipoCinghia.Location = New System.Drawing.Point(253, 24)
        Me.EtiNomeTipoCinghia.Name = "EtiNomeTipoCinghia"
        Me.EtiNomeTipoCinghia.Size = New System.Drawing.Size(158, 22)
        Me.EtiNomeTipoCinghia.TabIndex = 61
        Me.EtiNomeTipoCinghia.Text = "Trapezoidali"
        Me.EtiNomeTipoCinghia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(199, 125)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(38, 20)
        Me.Label46.TabIndex = 60
        Me.Label46.Text = "kW"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(199, 49)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(38, 20)
        Me.Label45.TabIndex = 59
        Me.Label45.Text = "kW"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(249, 99)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(71, 23)
        Me.Label50.TabIndex = 58
        Me.Label50.Text = "Codice"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(249, 73)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(78, 23)
        Me.Label49.TabIndex = 57
        Me.Label49.Text = "Sezione"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiCodiceCinghia
        '
        Me.EtiCodiceCinghia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiCodiceCinghia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiCodiceCinghia.Location = New System.Drawing.Point(326, 99)
        Me.EtiCodiceCinghia.Name = "EtiCodiceCinghia"
        Me.EtiCodiceCinghia.Size = New System.Drawing.Size(84, 22)
        Me.EtiCodiceCinghia.TabIndex = 55
        Me.EtiCodiceCinghia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(249, 125)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 22)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "Num.Cinghie"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(11, 125)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 20)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = "Potenza Effett."
        '
        'EtiCalfa
        '
        Me.EtiCalfa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiCalfa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiCalfa.Location = New System.Drawing.Point(138, 99)
        Me.EtiCalfa.Name = "EtiCalfa"
        Me.EtiCalfa.Size = New System.Drawing.Size(55, 22)
        Me.EtiCalfa.TabIndex = 44
        Me.EtiCalfa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiCL
        '
        Me.EtiCL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiCL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiCL.Location = New System.Drawing.Point(138, 74)
        Me.EtiCL.Name = "EtiCL"
        Me.EtiCL.Size = New System.Drawing.Size(55, 22)
        Me.EtiCL.TabIndex = 43
        Me.EtiCL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPotenzaAddizionale
        '
        Me.EtiPotenzaAddizionale.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPotenzaAddizionale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiPotenzaAddizionale.Location = New System.Drawing.Point(138, 49)
        Me.EtiPotenzaAddizionale.Name = "EtiPotenzaAddizionale"
        Me.EtiPotenzaAddizionale.Size = New System.Drawing.Size(55, 22)
        Me.EtiPotenzaAddizionale.TabIndex = 42
        Me.EtiPotenzaAddizionale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(11, 99)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(121, 20)
        Me.Label39.TabIndex = 41
        Me.Label39.Text = "Fattore CAlfa"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(11, 74)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(98, 20)
        Me.Label38.TabIndex = 40
        Me.Label38.Text = "Fattore CL"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(11, 49)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(121, 20)
        Me.Label37.TabIndex = 39
        Me.Label37.Text = "Potenza Add."
        '
        'GrdRisultati
        '
        Me.GrdRisultati.AllowUserToAddRows = False
        Me.GrdRisultati.AllowUserToDeleteRows = False
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdRisultati.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        Me.GrdRisultati.AutoGenerateColumns = False
        Me.GrdRisultati.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdRisultati.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdRisultati.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdRisultati.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumeroDataGridViewTextBoxColumn, Me.Diametro1DataGridViewTextBoxColumn, Me.Diametro2DataGridViewTextBoxColumn, Me.RapportoTrasmCalcolatoDataGridViewTextBoxColumn, Me.NomeTipoSezione, Me.CodiceCinghiaDataGridViewTextBoxColumn, Me.InterasseCalcolatoDataGridViewTextBoxColumn, Me.LunghezzaPrimitivaDataGridViewTextBoxColumn, Me.PotenzaBaseUNI8980, Me.PotenzaAddizionaleUNI8980, Me.PotenzaTotale, Me.CoeffCL, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.NumeroCinghie, Me.RapportoRapportiTrasmDataGridViewTextBoxColumn, Me.RapportoInterassiDataGridViewTextBoxColumn, Me.TMagMax, Me.Vper, Me.RPM})
        Me.GrdRisultati.DataSource = Me.RisultatiCinghiaBindingSource
        Me.GrdRisultati.Location = New System.Drawing.Point(2, 419)
        Me.GrdRisultati.Name = "GrdRisultati"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdRisultati.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.GrdRisultati.RowHeadersWidth = 30
        Me.GrdRisultati.Size = New System.Drawing.Size(1053, 267)
        Me.GrdRisultati.TabIndex = 0
        Me.GrdRisultati.TabStop = False
        '
        'NumeroDataGridViewTextBoxColumn
        '
        Me.NumeroDataGridViewTextBoxColumn.DataPropertyName = "Numero"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.NumeroDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.NumeroDataGridViewTextBoxColumn.HeaderText = "N."
        Me.NumeroDataGridViewTextBoxColumn.Name = "NumeroDataGridViewTextBoxColumn"
        Me.NumeroDataGridViewTextBoxColumn.Width = 40
        '
        'Diametro1DataGridViewTextBoxColumn
        '
        Me.Diametro1DataGridViewTextBoxColumn.DataPropertyName = "Diametro1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Diametro1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.Diametro1DataGridViewTextBoxColumn.HeaderText = "D1"
        Me.Diametro1DataGridViewTextBoxColumn.Name = "Diametro1DataGridViewTextBoxColumn"
        Me.Diametro1DataGridViewTextBoxColumn.Width = 45
        '
        'Diametro2DataGridViewTextBoxColumn
        '
        Me.Diametro2DataGridViewTextBoxColumn.DataPropertyName = "Diametro2"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Diametro2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.Diametro2DataGridViewTextBoxColumn.HeaderText = "D2"
        Me.Diametro2DataGridViewTextBoxColumn.Name = "Diametro2DataGridViewTextBoxColumn"
        Me.Diametro2DataGridViewTextBoxColumn.Width = 45
        '
        'RapportoTrasmCalcolatoDataGridViewTextBoxColumn
        '
        Me.RapportoTrasmCalcolatoDataGridViewTextBoxColumn.DataPropertyName = "RapportoTrasmCalcolato"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.RapportoTrasmCalcolatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.RapportoTrasmCalcolatoDataGridViewTextBoxColumn.HeaderText = "Rapp. Trasm"
        Me.RapportoTrasmCalcolatoDataGridViewTextBoxColumn.Name = "RapportoTrasmCalcolatoDataGridViewTextBoxColumn"
        Me.RapportoTrasmCalcolatoDataGridViewTextBoxColumn.Width = 60
        '
        'NomeTipoSezione
        '
        Me.NomeTipoSezione.DataPropertyName = "NomeTipoSezione"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NomeTipoSezione.DefaultCellStyle = DataGridViewCellStyle6
        Me.NomeTipoSezione.HeaderText = "Sezione"
        Me.NomeTipoSezione.Name = "NomeTipoSezione"
        Me.NomeTipoSezione.Width = 60
        '
        'CodiceCinghiaDataGridViewTextBoxColumn
        '
        Me.CodiceCinghiaDataGridViewTextBoxColumn.DataPropertyName = "CodiceCinghia"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        Me.CodiceCinghiaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.CodiceCinghiaDataGridViewTextBoxColumn.HeaderText = "Codice Cinghia"
        Me.CodiceCinghiaDataGridViewTextBoxColumn.Name = "CodiceCinghiaDataGridViewTextBoxColumn"
        Me.CodiceCinghiaDataGridViewTextBoxColumn.Width = 80
        '
        'InterasseCalcolatoDataGridViewTextBoxColumn
        '
        Me.InterasseCalcolatoDataGridViewTextBoxColumn.DataPropertyName = "InterasseCalcolato"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N1"
        DataGridViewCellStyle8.NullValue = Nothing
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.InterasseCalcolatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.InterasseCalcolatoDataGridViewTextBoxColumn.HeaderText = "Interasse Effettivo"
        Me.InterasseCalcolatoDataGridViewTextBoxColumn.Name = "InterasseCalcolatoDataGridViewTextBoxColumn"
        Me.InterasseCalcolatoDataGridViewTextBoxColumn.Width = 80
        '
        'LunghezzaPrimitivaDataGridViewTextBoxColumn
        '
        Me.LunghezzaPrimitivaDataGridViewTextBoxColumn.DataPropertyName = "LunghezzaPrimitiva"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.LunghezzaPrimitivaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.LunghezzaPrimitivaDataGridViewTextBoxColumn.HeaderText = "Lunghezza Primitiva"
        Me.LunghezzaPrimitivaDataGridViewTextBoxColumn.Name = "LunghezzaPrimitivaDataGridViewTextBoxColumn"
        Me.LunghezzaPrimitivaDataGridViewTextBoxColumn.Width = 80
        '
        'PotenzaBaseUNI8980
        '
        Me.PotenzaBaseUNI8980.DataPropertyName = "PotenzaBaseUNI8980"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N3"
        DataGridViewCellStyle10.NullValue = Nothing
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.PotenzaBaseUNI8980.DefaultCellStyle = DataGridViewCellStyle10
        Me.PotenzaBaseUNI8980.HeaderText = "Pot.Base UNI8980"
        Me.PotenzaBaseUNI8980.Name = "PotenzaBaseUNI8980"
        Me.PotenzaBaseUNI8980.Width = 80
        '
        'PotenzaAddizionaleUNI8980
        '
        Me.PotenzaAddizionaleUNI8980.DataPropertyName = "PotenzaAddizionaleUNI8980"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N3"
        DataGridViewCellStyle11.NullValue = Nothing
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.PotenzaAddizionaleUNI8980.DefaultCellStyle = DataGridViewCellStyle11
        Me.PotenzaAddizionaleUNI8980.HeaderText = "Pot.Addiz. UNI 8980"
        Me.PotenzaAddizionaleUNI8980.Name = "PotenzaAddizionaleUNI8980"
        Me.PotenzaAddizionaleUNI8980.Width = 80
        '
        'PotenzaTotale
        '
        Me.PotenzaTotale.DataPropertyName = "PotenzaTotale"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N3"
        DataGridViewCellStyle12.NullValue = Nothing
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.PotenzaTotale.DefaultCellStyle = DataGridViewCellStyle12
        Me.PotenzaTotale.HeaderText = "Potenza Totale"
        Me.PotenzaTotale.Name = "PotenzaTotale"
        Me.PotenzaTotale.ReadOnly = True
        Me.PotenzaTotale.Width = 80
        '
        'CoeffCL
        '
        Me.CoeffCL.DataPropertyName = "CoeffCL"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N3"
        DataGridViewCellStyle13.NullValue = Nothing
        DataGridViewCellStyle13.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.CoeffCL.DefaultCellStyle = DataGridViewCellStyle13
        Me.CoeffCL.FillWeight = 60.0!
        Me.CoeffCL.HeaderText = "Coeff CL"
        Me.CoeffCL.Name = "CoeffCL"
        Me.CoeffCL.Width = 60
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CoeffCalfa"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        DataGridViewCellStyle14.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn1.HeaderText = "Coeff Calfa"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "PotenzaEffettiva"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn2.HeaderText = "Potenza Effettiva"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'NumeroCinghie
        '
        Me.NumeroCinghie.DataPropertyName = "NumeroCinghie"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.NullValue = Nothing
        DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.NumeroCinghie.DefaultCellStyle = DataGridViewCellStyle16
        Me.NumeroCinghie.HeaderText = "Numero Cinghie"
        Me.NumeroCinghie.Name = "NumeroCinghie"
        Me.NumeroCinghie.Width = 60
        '
        'RapportoRapportiTrasmDataGridViewTextBoxColumn
        '
        Me.RapportoRapportiTrasmDataGridViewTextBoxColumn.DataPropertyName = "RapportoRapportiTrasm"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N3"
        DataGridViewCellStyle18.NullValue = Nothing
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.RapportoRapportiTrasmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.RapportoRapportiTrasmDataGridViewTextBoxColumn.HeaderText = "Rap Rap Trasm"
        Me.RapportoRapportiTrasmDataGridViewTextBoxColumn.Name = "RapportoRapportiTrasmDataGridViewTextBoxColumn"
        Me.RapportoRapportiTrasmDataGridViewTextBoxColumn.Visible = False
        Me.RapportoRapportiTrasmDataGridViewTextBoxColumn.Width = 70
        '
        'RapportoInterassiDataGridViewTextBoxColumn
        '
        Me.RapportoInterassiDataGridViewTextBoxColumn.DataPropertyName = "RapportoInterassi"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N3"
        DataGridViewCellStyle17.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.RapportoInterassiDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.RapportoInterassiDataGridViewTextBoxColumn.HeaderText = "Rapp. Inter."
        Me.RapportoInterassiDataGridViewTextBoxColumn.Name = "RapportoInterassiDataGridViewTextBoxColumn"
        Me.RapportoInterassiDataGridViewTextBoxColumn.Visible = False
        Me.RapportoInterassiDataGridViewTextBoxColumn.Width = 70
        '
        'TMagMax
        '
        Me.TMagMax.DataPropertyName = "TMagMax"
        Me.TMagMax.HeaderText = "TMagMax"
        Me.TMagMax.Name = "TMagMax"
        Me.TMagMax.ReadOnly = True
        Me.TMagMax.Visible = False
        '
        'Vper
        '
        Me.Vper.DataPropertyName = "Vper"
        Me.Vper.HeaderText = "Vper"
        Me.Vper.Name = "Vper"
        Me.Vper.ReadOnly = True
        Me.Vper.Visible = False
        '
        'RPM
        '
        Me.RPM.DataPropertyName = "RPM"
        Me.RPM.HeaderText = "RPM"
        Me.RPM.Name = "RPM"
        Me.RPM.Visible = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(829, 79)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(153, 20)
        Me.Label8.TabIndex = 58
        Me.Label8.Text = "Interasse  minimo"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchiviToolStripMenuItem, Me.StampeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1060, 28)
        Me.MenuStrip1.TabIndex = 59
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArchiviToolStripMenuItem
        '
        Me.ArchiviToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnusezioni, Me.MnuDiametri, Me.MnuLunghezze, Me.MnuCoefficienti, Me.MnuPotenze})
        Me.ArchiviToolStripMenuItem.Name = "ArchiviToolStripMenuItem"
        Me.ArchiviToolStripMenuItem.Size = New System.Drawing.Size(66, 24)
        Me.ArchiviToolStripMenuItem.Text = "Archivi"
        '
        'Mnusezioni
        '
        Me.Mnusezioni.Name = "Mnusezioni"
        Me.Mnusezioni.Size = New System.Drawing.Size(181, 26)
        Me.Mnusezioni.Text = "Sezioni"
        '
        'MnuDiametri
        '
        Me.MnuDiametri.Name = "MnuDiametri"
        Me.MnuDiametri.Size = New System.Drawing.Size(181, 26)
        Me.MnuDiametri.Text = "Diametri"
        '
        'MnuLunghezze
        '
        Me.MnuLunghezze.Name = "MnuLunghezze"
        Me.MnuLunghezze.Size = New System.Drawing.Size(181, 26)
        Me.MnuLunghezze.Text = "Lunghezze"
        '
        'MnuCoefficienti
        '
        Me.MnuCoefficienti.Name = "MnuCoefficienti"
        Me.MnuCoefficienti.Size = New System.Drawing.Size(181, 26)
        Me.MnuCoefficienti.Text = "Coefficienti"
        '
        'MnuPotenze
        '
        Me.MnuPotenze.Name = "MnuPotenze"
        Me.MnuPotenze.Size = New System.Drawing.Size(181, 26)
        Me.MnuPotenze.Text = "Potenze"
        '
        'StampeToolStripMenuItem
        '
        Me.StampeToolStripMenuItem.Name = "StampeToolStripMenuItem"
        Me.StampeToolStripMenuItem.Size = New System.Drawing.Size(72, 24)
        Me.StampeToolStripMenuItem.Text = "Stampe"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(829, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(156, 20)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "Interasse  massimo"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(829, 142)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(153, 20)
        Me.Label13.TabIndex = 62
        Me.Label13.Text = "Massimo  D cond."
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(829, 172)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(153, 20)
        Me.Label15.TabIndex = 63
        Me.Label15.Text = "Massimo  D mot."
        '
        'GrdRisultatoRaggruppato
        '
        Me.GrdRisultatoRaggruppato.AllowUserToAddRows = False
        Me.GrdRisultatoRaggruppato.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdRisultatoRaggruppato.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdRisultatoRaggruppato.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Sezione, Me.Numero})
        Me.GrdRisultatoRaggruppato.Location = New System.Drawing.Point(827, 228)
        Me.GrdRisultatoRaggruppato.Name = "GrdRisultatoRaggruppato"
        Me.GrdRisultatoRaggruppato.RowHeadersWidth = 45
        Me.GrdRisultatoRaggruppato.RowTemplate.Height = 24
        Me.GrdRisultatoRaggruppato.Size = New System.Drawing.Size(228, 186)
        Me.GrdRisultatoRaggruppato.TabIndex = 65
        '
        'Sezione
        '
        Me.Sezione.DataPropertyName = "NomeSezione"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Sezione.DefaultCellStyle = DataGridViewCellStyle20
        Me.Sezione.HeaderText = "Sezione"
        Me.Sezione.Name = "Sezione"
        Me.Sezione.Width = 80
        '
        'Numero
        '
        Me.Numero.DataPropertyName = "numero"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Numero.DefaultCellStyle = DataGridViewCellStyle21
        Me.Numero.HeaderText = "N."
        Me.Numero.Name = "Numero"
        Me.Numero.Width = 70
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.Location = New System.Drawing.Point(989, 202)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(53, 22)
        Me.Label41.TabIndex = 66
        Me.Label41.Text = "25,000"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrmCalcolaCinghie
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightSeaGreen
        Me.ClientSize = New System.Drawing.Size(1060, 686)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.GrdRisultatoRaggruppato)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.EtiDiametroMaxDC)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GrdRisultati)
        Me.Controls.Add(Me.EtiDiametroMaxDM)
        Me.Controls.Add(Me.EtiInterasseMassimo)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.EtiInterasseMInimo)
        Me.Controls.Add(Me.GruppoDati)
        Me.Controls.Add(Me.Motrice)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCalcolaCinghie"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calcola Cinghie"
        Me.Motrice.ResumeLayout(False)
        CType(Me.RisultatiCinghiaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetCinghie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GruppoDati.ResumeLayout(False)
        Me.GruppoDati.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.GrdRisultati, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.GrdRisultatoRaggruppato, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
