<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCalcolaRuote_Dentate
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.EtiPotenzaCorretta = New System.Windows.Forms.Label
        Me.TxtOmegaDM = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TxtRendimento = New System.Windows.Forms.TextBox
        Me.TxtPotenza = New System.Windows.Forms.TextBox
        Me.TxtFattoreServizio = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TxtGiriDM = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CmdDiametri = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.CmdProva = New System.Windows.Forms.Button
        Me.CmdChiude = New System.Windows.Forms.Button
        Me.CmdCalcola = New System.Windows.Forms.Button
        Me.CmdApriServizio = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.EtiNumeroGiriCondotta = New System.Windows.Forms.Label
        Me.EtiInterasseMassimo = New System.Windows.Forms.Label
        Me.TxtPercInterasse = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.EtiInterasseMInimo = New System.Windows.Forms.Label
        Me.TxtInterasse = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.TxtDeltaInterasse = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtRapporto = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TxtOrefunzionemanto = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TxtDurezza = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TxtModuloYoung1 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TxtModuloYoung2 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TxtTensioneRottura = New System.Windows.Forms.TextBox
        Me.TxtTensioneSnervamento = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Tmin1 = New System.Windows.Forms.Label
        Me.TMag2 = New System.Windows.Forms.Label
        Me.Tmin2 = New System.Windows.Forms.Label
        Me.TMag1 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.EtiCalfa = New System.Windows.Forms.Label
        Me.EtiCL = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.EtiP0 = New System.Windows.Forms.Label
        Me.EtiPotenzaBaseDM = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.TxtLambda = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.EtiPotenzaCorretta)
        Me.GroupBox3.Controls.Add(Me.TxtOmegaDM)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.TxtRendimento)
        Me.GroupBox3.Controls.Add(Me.TxtPotenza)
        Me.GroupBox3.Controls.Add(Me.TxtFattoreServizio)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.TxtGiriDM)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 38)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(382, 189)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dati"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(220, 156)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(24, 20)
        Me.Label35.TabIndex = 52
        Me.Label35.Text = "%"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(11, 29)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(142, 20)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "Potenza motore Pm"
        '
        'EtiPotenzaCorretta
        '
        Me.EtiPotenzaCorretta.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPotenzaCorretta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiPotenzaCorretta.Location = New System.Drawing.Point(164, 88)
        Me.EtiPotenzaCorretta.Name = "EtiPotenzaCorretta"
        Me.EtiPotenzaCorretta.Size = New System.Drawing.Size(53, 22)
        Me.EtiPotenzaCorretta.TabIndex = 2
        '
        'TxtOmegaDM
        '
        Me.TxtOmegaDM.Location = New System.Drawing.Point(265, 118)
        Me.TxtOmegaDM.Name = "TxtOmegaDM"
        Me.TxtOmegaDM.Size = New System.Drawing.Size(51, 22)
        Me.TxtOmegaDM.TabIndex = 7
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(11, 150)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(132, 20)
        Me.Label32.TabIndex = 44
        Me.Label32.Text = "Rendimento"
        '
        'TxtRendimento
        '
        Me.TxtRendimento.Location = New System.Drawing.Point(164, 150)
        Me.TxtRendimento.Name = "TxtRendimento"
        Me.TxtRendimento.Size = New System.Drawing.Size(53, 22)
        Me.TxtRendimento.TabIndex = 6
        '
        'TxtPotenza
        '
        Me.TxtPotenza.Location = New System.Drawing.Point(164, 28)
        Me.TxtPotenza.Name = "TxtPotenza"
        Me.TxtPotenza.Size = New System.Drawing.Size(53, 22)
        Me.TxtPotenza.TabIndex = 0
        '
        'TxtFattoreServizio
        '
        Me.TxtFattoreServizio.Location = New System.Drawing.Point(164, 58)
        Me.TxtFattoreServizio.Name = "TxtFattoreServizio"
        Me.TxtFattoreServizio.Size = New System.Drawing.Size(53, 22)
        Me.TxtFattoreServizio.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(220, 32)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 20)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "kW"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(322, 118)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 20)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "rad/s"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(11, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(151, 20)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "Fattore di  Servizio  Fs"
        '
        'TxtGiriDM
        '
        Me.TxtGiriDM.Location = New System.Drawing.Point(164, 118)
        Me.TxtGiriDM.Name = "TxtGiriDM"
        Me.TxtGiriDM.Size = New System.Drawing.Size(53, 22)
        Me.TxtGiriDM.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(220, 89)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(35, 20)
        Me.Label33.TabIndex = 47
        Me.Label33.Text = "kW"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(11, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(142, 23)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Numero giri motrice n1"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(11, 90)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(139, 20)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "Potenza corretta Pc"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(220, 118)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 20)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "rpm"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdDiametri)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.CmdProva)
        Me.Panel1.Controls.Add(Me.CmdChiude)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.CmdApriServizio)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1014, 32)
        Me.Panel1.TabIndex = 7
        '
        'CmdDiametri
        '
        Me.CmdDiametri.Location = New System.Drawing.Point(787, 3)
        Me.CmdDiametri.Name = "CmdDiametri"
        Me.CmdDiametri.Size = New System.Drawing.Size(104, 28)
        Me.CmdDiametri.TabIndex = 6
        Me.CmdDiametri.Text = "Diametri"
        Me.CmdDiametri.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(682, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 28)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CmdProva
        '
        Me.CmdProva.Location = New System.Drawing.Point(503, 0)
        Me.CmdProva.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdProva.Name = "CmdProva"
        Me.CmdProva.Size = New System.Drawing.Size(111, 30)
        Me.CmdProva.TabIndex = 4
        Me.CmdProva.Text = "prova"
        Me.CmdProva.UseVisualStyleBackColor = True
        '
        'CmdChiude
        '
        Me.CmdChiude.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiude.Location = New System.Drawing.Point(901, 0)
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
        Me.CmdCalcola.Location = New System.Drawing.Point(138, 0)
        Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(111, 30)
        Me.CmdCalcola.TabIndex = 2
        Me.CmdCalcola.Text = "Calcola"
        Me.CmdCalcola.UseVisualStyleBackColor = True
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
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.EtiNumeroGiriCondotta)
        Me.GroupBox6.Controls.Add(Me.EtiInterasseMassimo)
        Me.GroupBox6.Controls.Add(Me.TxtPercInterasse)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.EtiInterasseMInimo)
        Me.GroupBox6.Controls.Add(Me.TxtInterasse)
        Me.GroupBox6.Controls.Add(Me.Label36)
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.TxtDeltaInterasse)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.TxtRapporto)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 233)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(382, 125)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Trasmissione"
        '
        'EtiNumeroGiriCondotta
        '
        Me.EtiNumeroGiriCondotta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiNumeroGiriCondotta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiNumeroGiriCondotta.Location = New System.Drawing.Point(248, 78)
        Me.EtiNumeroGiriCondotta.Name = "EtiNumeroGiriCondotta"
        Me.EtiNumeroGiriCondotta.Size = New System.Drawing.Size(71, 22)
        Me.EtiNumeroGiriCondotta.TabIndex = 55
        '
        'EtiInterasseMassimo
        '
        Me.EtiInterasseMassimo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiInterasseMassimo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiInterasseMassimo.Location = New System.Drawing.Point(249, 49)
        Me.EtiInterasseMassimo.Name = "EtiInterasseMassimo"
        Me.EtiInterasseMassimo.Size = New System.Drawing.Size(53, 22)
        Me.EtiInterasseMassimo.TabIndex = 54
        '
        'TxtPercInterasse
        '
        Me.TxtPercInterasse.Location = New System.Drawing.Point(331, 22)
        Me.TxtPercInterasse.Name = "TxtPercInterasse"
        Me.TxtPercInterasse.Size = New System.Drawing.Size(33, 22)
        Me.TxtPercInterasse.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(11, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 20)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Interasse"
        '
        'EtiInterasseMInimo
        '
        Me.EtiInterasseMInimo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiInterasseMInimo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiInterasseMInimo.Location = New System.Drawing.Point(156, 49)
        Me.EtiInterasseMInimo.Name = "EtiInterasseMInimo"
        Me.EtiInterasseMInimo.Size = New System.Drawing.Size(53, 22)
        Me.EtiInterasseMInimo.TabIndex = 53
        '
        'TxtInterasse
        '
        Me.TxtInterasse.Location = New System.Drawing.Point(156, 17)
        Me.TxtInterasse.Name = "TxtInterasse"
        Me.TxtInterasse.Size = New System.Drawing.Size(53, 22)
        Me.TxtInterasse.TabIndex = 4
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(299, 19)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 20)
        Me.Label36.TabIndex = 40
        Me.Label36.Text = "mm"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(218, 14)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 23)
        Me.Label34.TabIndex = 49
        Me.Label34.Text = "±"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtDeltaInterasse
        '
        Me.TxtDeltaInterasse.Location = New System.Drawing.Point(249, 17)
        Me.TxtDeltaInterasse.Name = "TxtDeltaInterasse"
        Me.TxtDeltaInterasse.Size = New System.Drawing.Size(44, 22)
        Me.TxtDeltaInterasse.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(21, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 20)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Rapp. trasmis."
        '
        'TxtRapporto
        '
        Me.TxtRapporto.Location = New System.Drawing.Point(156, 78)
        Me.TxtRapporto.Name = "TxtRapporto"
        Me.TxtRapporto.Size = New System.Drawing.Size(53, 22)
        Me.TxtRapporto.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtLambda)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TxtTensioneSnervamento)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TxtTensioneRottura)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TxtModuloYoung2)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.TxtModuloYoung1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TxtOrefunzionemanto)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TxtDurezza)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 364)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(382, 225)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dati Materiale Ruote"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(248, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 26)
        Me.Label1.TabIndex = 55
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(249, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 22)
        Me.Label5.TabIndex = 54
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(331, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(33, 22)
        Me.TextBox1.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(11, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(132, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Ore Funzionamento"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Location = New System.Drawing.Point(329, 82)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 22)
        Me.Label7.TabIndex = 53
        '
        'TxtOrefunzionemanto
        '
        Me.TxtOrefunzionemanto.Location = New System.Drawing.Point(156, 17)
        Me.TxtOrefunzionemanto.Name = "TxtOrefunzionemanto"
        Me.TxtOrefunzionemanto.Size = New System.Drawing.Size(84, 22)
        Me.TxtOrefunzionemanto.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(246, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 20)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "mm"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(11, 51)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(122, 20)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Durezza HB"
        '
        'TxtDurezza
        '
        Me.TxtDurezza.Location = New System.Drawing.Point(156, 51)
        Me.TxtDurezza.Name = "TxtDurezza"
        Me.TxtDurezza.Size = New System.Drawing.Size(70, 22)
        Me.TxtDurezza.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(11, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(122, 20)
        Me.Label11.TabIndex = 57
        Me.Label11.Text = "Modulo E1"
        '
        'TxtModuloYoung1
        '
        Me.TxtModuloYoung1.Location = New System.Drawing.Point(156, 79)
        Me.TxtModuloYoung1.Name = "TxtModuloYoung1"
        Me.TxtModuloYoung1.Size = New System.Drawing.Size(70, 22)
        Me.TxtModuloYoung1.TabIndex = 56
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(11, 109)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(122, 20)
        Me.Label14.TabIndex = 59
        Me.Label14.Text = "Modulo E2"
        '
        'TxtModuloYoung2
        '
        Me.TxtModuloYoung2.Location = New System.Drawing.Point(156, 109)
        Me.TxtModuloYoung2.Name = "TxtModuloYoung2"
        Me.TxtModuloYoung2.Size = New System.Drawing.Size(70, 22)
        Me.TxtModuloYoung2.TabIndex = 58
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(11, 141)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(122, 20)
        Me.Label15.TabIndex = 60
        Me.Label15.Text = "Tensione Rottura"
        '
        'TxtTensioneRottura
        '
        Me.TxtTensioneRottura.Location = New System.Drawing.Point(156, 141)
        Me.TxtTensioneRottura.Name = "TxtTensioneRottura"
        Me.TxtTensioneRottura.Size = New System.Drawing.Size(70, 22)
        Me.TxtTensioneRottura.TabIndex = 61
        '
        'TxtTensioneSnervamento
        '
        Me.TxtTensioneSnervamento.Location = New System.Drawing.Point(156, 172)
        Me.TxtTensioneSnervamento.Name = "TxtTensioneSnervamento"
        Me.TxtTensioneSnervamento.Size = New System.Drawing.Size(70, 22)
        Me.TxtTensioneSnervamento.TabIndex = 63
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(11, 172)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(142, 22)
        Me.Label16.TabIndex = 62
        Me.Label16.Text = "Tensione Snervam."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Tmin1)
        Me.GroupBox4.Controls.Add(Me.TMag2)
        Me.GroupBox4.Controls.Add(Me.Tmin2)
        Me.GroupBox4.Controls.Add(Me.TMag1)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.EtiCalfa)
        Me.GroupBox4.Controls.Add(Me.EtiCL)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.EtiP0)
        Me.GroupBox4.Controls.Add(Me.EtiPotenzaBaseDM)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Location = New System.Drawing.Point(422, 252)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(382, 201)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Risultati"
        '
        'Tmin1
        '
        Me.Tmin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tmin1.Location = New System.Drawing.Point(294, 58)
        Me.Tmin1.Name = "Tmin1"
        Me.Tmin1.Size = New System.Drawing.Size(70, 22)
        Me.Tmin1.TabIndex = 56
        '
        'TMag2
        '
        Me.TMag2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TMag2.Location = New System.Drawing.Point(294, 84)
        Me.TMag2.Name = "TMag2"
        Me.TMag2.Size = New System.Drawing.Size(70, 22)
        Me.TMag2.TabIndex = 55
        '
        'Tmin2
        '
        Me.Tmin2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tmin2.Location = New System.Drawing.Point(294, 108)
        Me.Tmin2.Name = "Tmin2"
        Me.Tmin2.Size = New System.Drawing.Size(70, 22)
        Me.Tmin2.TabIndex = 54
        '
        'TMag1
        '
        Me.TMag1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TMag1.Location = New System.Drawing.Point(294, 33)
        Me.TMag1.Name = "TMag1"
        Me.TMag1.Size = New System.Drawing.Size(70, 22)
        Me.TMag1.TabIndex = 52
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(247, 33)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(50, 20)
        Me.Label43.TabIndex = 51
        Me.Label43.Text = "K1"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(243, 60)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(50, 20)
        Me.Label42.TabIndex = 50
        Me.Label42.Text = "k"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(243, 86)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(50, 20)
        Me.Label41.TabIndex = 49
        Me.Label41.Text = "pam"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(25, 144)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(121, 20)
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "m"
        '
        'EtiCalfa
        '
        Me.EtiCalfa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiCalfa.Location = New System.Drawing.Point(152, 108)
        Me.EtiCalfa.Name = "EtiCalfa"
        Me.EtiCalfa.Size = New System.Drawing.Size(70, 22)
        Me.EtiCalfa.TabIndex = 44
        '
        'EtiCL
        '
        Me.EtiCL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiCL.Location = New System.Drawing.Point(152, 83)
        Me.EtiCL.Name = "EtiCL"
        Me.EtiCL.Size = New System.Drawing.Size(70, 22)
        Me.EtiCL.TabIndex = 43
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(152, 58)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(46, 22)
        Me.Label40.TabIndex = 42
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(25, 108)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(121, 20)
        Me.Label39.TabIndex = 41
        Me.Label39.Text = "Fattore CAlfa"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(25, 83)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(98, 20)
        Me.Label38.TabIndex = 40
        Me.Label38.Text = "n2"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(25, 58)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(121, 20)
        Me.Label37.TabIndex = 39
        Me.Label37.Text = "Mt2"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(25, 33)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(118, 20)
        Me.Label31.TabIndex = 34
        Me.Label31.Text = "Mt1"
        '
        'EtiP0
        '
        Me.EtiP0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiP0.Location = New System.Drawing.Point(152, 142)
        Me.EtiP0.Name = "EtiP0"
        Me.EtiP0.Size = New System.Drawing.Size(70, 22)
        Me.EtiP0.TabIndex = 38
        '
        'EtiPotenzaBaseDM
        '
        Me.EtiPotenzaBaseDM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPotenzaBaseDM.Location = New System.Drawing.Point(152, 33)
        Me.EtiPotenzaBaseDM.Name = "EtiPotenzaBaseDM"
        Me.EtiPotenzaBaseDM.Size = New System.Drawing.Size(46, 22)
        Me.EtiPotenzaBaseDM.TabIndex = 6
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(203, 33)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(38, 20)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "kW"
        '
        'TxtLambda
        '
        Me.TxtLambda.Location = New System.Drawing.Point(156, 200)
        Me.TxtLambda.Name = "TxtLambda"
        Me.TxtLambda.Size = New System.Drawing.Size(70, 22)
        Me.TxtLambda.TabIndex = 65
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(11, 200)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(142, 22)
        Me.Label20.TabIndex = 64
        Me.Label20.Text = "Coeff. lambda"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Location = New System.Drawing.Point(422, 49)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(382, 189)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dati"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(11, 29)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(142, 20)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "Modulo Prova"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Location = New System.Drawing.Point(164, 88)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 22)
        Me.Label25.TabIndex = 2
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(265, 118)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(51, 22)
        Me.TextBox2.TabIndex = 7
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(164, 28)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(53, 22)
        Me.TextBox4.TabIndex = 0
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(164, 58)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(53, 22)
        Me.TextBox5.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(220, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(35, 20)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "kW"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(322, 118)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 20)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "rad/s"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(11, 58)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(151, 20)
        Me.Label29.TabIndex = 45
        Me.Label29.Text = "Denti motrice"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(164, 118)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(53, 22)
        Me.TextBox6.TabIndex = 3
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(220, 89)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 20)
        Me.Label30.TabIndex = 47
        Me.Label30.Text = "kW"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(11, 120)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(142, 23)
        Me.Label44.TabIndex = 5
        Me.Label44.Text = "Numero giri condotta"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(11, 90)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(139, 20)
        Me.Label45.TabIndex = 46
        Me.Label45.Text = "Denti condotta"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(220, 118)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(38, 20)
        Me.Label46.TabIndex = 35
        Me.Label46.Text = "rpm"
        '
        'FrmCalcolaRuote_Dentate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSeaGreen
        Me.ClientSize = New System.Drawing.Size(1014, 636)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Name = "FrmCalcolaRuote_Dentate"
        Me.Text = "Calcola Ruote Dentate"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents Label35 As System.Windows.Forms.Label
    Private WithEvents Label19 As System.Windows.Forms.Label
    Private WithEvents EtiPotenzaCorretta As System.Windows.Forms.Label
    Private WithEvents TxtOmegaDM As System.Windows.Forms.TextBox
    Private WithEvents Label32 As System.Windows.Forms.Label
    Private WithEvents TxtRendimento As System.Windows.Forms.TextBox
    Private WithEvents TxtPotenza As System.Windows.Forms.TextBox
    Private WithEvents TxtFattoreServizio As System.Windows.Forms.TextBox
    Private WithEvents Label21 As System.Windows.Forms.Label
    Private WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents Label10 As System.Windows.Forms.Label
    Private WithEvents TxtGiriDM As System.Windows.Forms.TextBox
    Private WithEvents Label33 As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents Label22 As System.Windows.Forms.Label
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents CmdDiametri As System.Windows.Forms.Button
    Private WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents CmdProva As System.Windows.Forms.Button
    Private WithEvents CmdChiude As System.Windows.Forms.Button
    Private WithEvents CmdCalcola As System.Windows.Forms.Button
    Private WithEvents CmdApriServizio As System.Windows.Forms.Button
    Private WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Private WithEvents EtiNumeroGiriCondotta As System.Windows.Forms.Label
    Private WithEvents EtiInterasseMassimo As System.Windows.Forms.Label
    Private WithEvents TxtPercInterasse As System.Windows.Forms.TextBox
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents EtiInterasseMInimo As System.Windows.Forms.Label
    Private WithEvents TxtInterasse As System.Windows.Forms.TextBox
    Private WithEvents Label36 As System.Windows.Forms.Label
    Private WithEvents Label34 As System.Windows.Forms.Label
    Private WithEvents TxtDeltaInterasse As System.Windows.Forms.TextBox
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents TxtRapporto As System.Windows.Forms.TextBox
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents TxtTensioneSnervamento As System.Windows.Forms.TextBox
    Private WithEvents Label16 As System.Windows.Forms.Label
    Private WithEvents TxtTensioneRottura As System.Windows.Forms.TextBox
    Private WithEvents Label15 As System.Windows.Forms.Label
    Private WithEvents Label14 As System.Windows.Forms.Label
    Private WithEvents TxtModuloYoung2 As System.Windows.Forms.TextBox
    Private WithEvents Label11 As System.Windows.Forms.Label
    Private WithEvents TxtModuloYoung1 As System.Windows.Forms.TextBox
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents TextBox1 As System.Windows.Forms.TextBox
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents TxtOrefunzionemanto As System.Windows.Forms.TextBox
    Private WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents Label13 As System.Windows.Forms.Label
    Private WithEvents TxtDurezza As System.Windows.Forms.TextBox
    Private WithEvents TxtLambda As System.Windows.Forms.TextBox
    Private WithEvents Label20 As System.Windows.Forms.Label
    Private WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Private WithEvents Tmin1 As System.Windows.Forms.Label
    Private WithEvents TMag2 As System.Windows.Forms.Label
    Private WithEvents Tmin2 As System.Windows.Forms.Label
    Private WithEvents TMag1 As System.Windows.Forms.Label
    Private WithEvents Label43 As System.Windows.Forms.Label
    Private WithEvents Label42 As System.Windows.Forms.Label
    Private WithEvents Label41 As System.Windows.Forms.Label
    Private WithEvents Label18 As System.Windows.Forms.Label
    Private WithEvents EtiCalfa As System.Windows.Forms.Label
    Private WithEvents EtiCL As System.Windows.Forms.Label
    Private WithEvents Label40 As System.Windows.Forms.Label
    Private WithEvents Label39 As System.Windows.Forms.Label
    Private WithEvents Label38 As System.Windows.Forms.Label
    Private WithEvents Label37 As System.Windows.Forms.Label
    Private WithEvents Label31 As System.Windows.Forms.Label
    Private WithEvents EtiP0 As System.Windows.Forms.Label
    Private WithEvents EtiPotenzaBaseDM As System.Windows.Forms.Label
    Private WithEvents Label24 As System.Windows.Forms.Label
    Private WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents Label23 As System.Windows.Forms.Label
    Private WithEvents Label25 As System.Windows.Forms.Label
    Private WithEvents TextBox2 As System.Windows.Forms.TextBox
    Private WithEvents TextBox4 As System.Windows.Forms.TextBox
    Private WithEvents TextBox5 As System.Windows.Forms.TextBox
    Private WithEvents Label27 As System.Windows.Forms.Label
    Private WithEvents Label28 As System.Windows.Forms.Label
    Private WithEvents Label29 As System.Windows.Forms.Label
    Private WithEvents TextBox6 As System.Windows.Forms.TextBox
    Private WithEvents Label30 As System.Windows.Forms.Label
    Private WithEvents Label44 As System.Windows.Forms.Label
    Private WithEvents Label45 As System.Windows.Forms.Label
    Private WithEvents Label46 As System.Windows.Forms.Label
End Class
