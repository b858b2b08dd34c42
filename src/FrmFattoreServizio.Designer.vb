<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFattoreServizio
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
        Me.CmdChiude = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdInserisci = New System.Windows.Forms.Button()
        Me.CmbTipoMotore = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CmbOreServizio = New System.Windows.Forms.ComboBox()
        Me.CmbTipoServizio = New System.Windows.Forms.ComboBox()
        Me.EtiFatServTrapezie = New System.Windows.Forms.Label()
        Me.EtiFatServSincrone = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CmbTipoCinghie = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TTPFattoreSErvizio = New System.Windows.Forms.ToolTip(Me.components)
        Me.EtiSpiegazione = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CmdChiude
        '
        Me.CmdChiude.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiude.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiude.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiude.Location = New System.Drawing.Point(394, 0)
        Me.CmdChiude.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiude.Name = "CmdChiude"
        Me.CmdChiude.Size = New System.Drawing.Size(135, 29)
        Me.CmdChiude.TabIndex = 0
        Me.CmdChiude.Text = "Chiudi"
        Me.CmdChiude.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CmdInserisci)
        Me.Panel1.Controls.Add(Me.CmdChiude)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(533, 33)
        Me.Panel1.TabIndex = 1
        '
        'CmdInserisci
        '
        Me.CmdInserisci.BackColor = System.Drawing.SystemColors.Control
        Me.CmdInserisci.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdInserisci.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInserisci.Location = New System.Drawing.Point(0, 0)
        Me.CmdInserisci.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdInserisci.Name = "CmdInserisci"
        Me.CmdInserisci.Size = New System.Drawing.Size(135, 29)
        Me.CmdInserisci.TabIndex = 1
        Me.CmdInserisci.Text = "Inserisci"
        Me.CmdInserisci.UseVisualStyleBackColor = False
        '
        'CmbTipoMotore
        '
        Me.CmbTipoMotore.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTipoMotore.FormattingEnabled = True
        Me.CmbTipoMotore.Items.AddRange(New Object() {"Elettrici corrente alternata coppia normale", "Elettrici corrente continua eccitazione parallelo", "Elettrici corrente alternata alta coppia", "Elettrici corrente continua eccitazione serie", "Termici pluricilindrici", "Turbine a gas o a vapore", "Termici monocilindrici", "Motrici a vapore"})
        Me.CmbTipoMotore.Location = New System.Drawing.Point(157, 51)
        Me.CmbTipoMotore.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbTipoMotore.Name = "CmbTipoMotore"
        Me.CmbTipoMotore.Size = New System.Drawing.Size(368, 28)
        Me.CmbTipoMotore.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 51)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 28)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Tipo di motore"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 84)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 28)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Tipo di servizio"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 118)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 28)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Ore di servizio"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbOreServizio
        '
        Me.CmbOreServizio.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbOreServizio.FormattingEnabled = True
        Me.CmbOreServizio.Items.AddRange(New Object() {"Intermittente fino (0-8 ore al giorno)", "Normale (8 -16  ore al giorno)", "Continuo ( 16 -24  ore al giorno)"})
        Me.CmbOreServizio.Location = New System.Drawing.Point(157, 118)
        Me.CmbOreServizio.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbOreServizio.Name = "CmbOreServizio"
        Me.CmbOreServizio.Size = New System.Drawing.Size(368, 28)
        Me.CmbOreServizio.TabIndex = 6
        '
        'CmbTipoServizio
        '
        Me.CmbTipoServizio.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTipoServizio.FormattingEnabled = True
        Me.CmbTipoServizio.Items.AddRange(New Object() {"Servizi Leggeri", "Servizi Normali", "Servizi Gravosi", "Servizi Particolarmente Gravosi"})
        Me.CmbTipoServizio.Location = New System.Drawing.Point(157, 84)
        Me.CmbTipoServizio.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbTipoServizio.Name = "CmbTipoServizio"
        Me.CmbTipoServizio.Size = New System.Drawing.Size(368, 28)
        Me.CmbTipoServizio.TabIndex = 7
        '
        'EtiFatServTrapezie
        '
        Me.EtiFatServTrapezie.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiFatServTrapezie.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiFatServTrapezie.Location = New System.Drawing.Point(371, 344)
        Me.EtiFatServTrapezie.Name = "EtiFatServTrapezie"
        Me.EtiFatServTrapezie.Size = New System.Drawing.Size(53, 28)
        Me.EtiFatServTrapezie.TabIndex = 8
        Me.EtiFatServTrapezie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiFatServSincrone
        '
        Me.EtiFatServSincrone.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiFatServSincrone.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiFatServSincrone.Location = New System.Drawing.Point(371, 304)
        Me.EtiFatServSincrone.Name = "EtiFatServSincrone"
        Me.EtiFatServSincrone.Size = New System.Drawing.Size(53, 28)
        Me.EtiFatServSincrone.TabIndex = 9
        Me.EtiFatServSincrone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(216, 344)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 28)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Cinghie Trapezie "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 329)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(188, 28)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Fattore Servizio"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(216, 304)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 28)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Cinghie Sincrone "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbTipoCinghie
        '
        Me.CmbTipoCinghie.Enabled = False
        Me.CmbTipoCinghie.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTipoCinghie.FormattingEnabled = True
        Me.CmbTipoCinghie.Items.AddRange(New Object() {"Trapezie", "Sincrone (Dentate)"})
        Me.CmbTipoCinghie.Location = New System.Drawing.Point(157, 152)
        Me.CmbTipoCinghie.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbTipoCinghie.Name = "CmbTipoCinghie"
        Me.CmbTipoCinghie.Size = New System.Drawing.Size(368, 28)
        Me.CmbTipoCinghie.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 152)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 28)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Tipo cinghie"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TTPFattoreSErvizio
        '
        Me.TTPFattoreSErvizio.AutoPopDelay = 5000
        Me.TTPFattoreSErvizio.InitialDelay = 0
        Me.TTPFattoreSErvizio.ReshowDelay = 100
        Me.TTPFattoreSErvizio.ShowAlways = True
        '
        'EtiSpiegazione
        '
        Me.EtiSpiegazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSpiegazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSpiegazione.Location = New System.Drawing.Point(157, 193)
        Me.EtiSpiegazione.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiSpiegazione.Name = "EtiSpiegazione"
        Me.EtiSpiegazione.Size = New System.Drawing.Size(363, 90)
        Me.EtiSpiegazione.TabIndex = 16
        Me.EtiSpiegazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrmFattoreServizio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(533, 387)
        Me.Controls.Add(Me.EtiSpiegazione)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CmbTipoCinghie)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.EtiFatServSincrone)
        Me.Controls.Add(Me.EtiFatServTrapezie)
        Me.Controls.Add(Me.CmbTipoServizio)
        Me.Controls.Add(Me.CmbOreServizio)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmbTipoMotore)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmFattoreServizio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fattore di servizio"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents CmdChiude As System.Windows.Forms.Button
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents CmbTipoMotore As System.Windows.Forms.ComboBox
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents CmbOreServizio As System.Windows.Forms.ComboBox
    Private WithEvents CmbTipoServizio As System.Windows.Forms.ComboBox
    Private WithEvents CmdInserisci As System.Windows.Forms.Button
    Private WithEvents EtiFatServTrapezie As System.Windows.Forms.Label
    Private WithEvents EtiFatServSincrone As System.Windows.Forms.Label
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents CmbTipoCinghie As System.Windows.Forms.ComboBox
    Private WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents TTPFattoreSErvizio As System.Windows.Forms.ToolTip
    Private WithEvents EtiSpiegazione As System.Windows.Forms.Label
End Class
