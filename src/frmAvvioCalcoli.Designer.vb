<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMAvvioCalcoli
#Region "Codice generato da Progettazione Windows Form "
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents CmdEsci As System.Windows.Forms.Button
    Public WithEvents CmdAvanti As System.Windows.Forms.Button
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents EtiDataScadenza As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents EtiNotifica As System.Windows.Forms.Label
    Public WithEvents EtiAutore As System.Windows.Forms.Label
    Public WithEvents EtiVersione As System.Windows.Forms.Label
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata utilizzando Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.CmdEsci = New System.Windows.Forms.Button
        Me.CmdAvanti = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.EtiDataScadenza = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.EtiNotifica = New System.Windows.Forms.Label
        Me.EtiAutore = New System.Windows.Forms.Label
        Me.EtiVersione = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.Enabled = False
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(232, 640)
        Me.Text2.MaxLength = 0
        Me.Text2.Name = "Text2"
        Me.Text2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(359, 26)
        Me.Text2.TabIndex = 9
        Me.Text2.Text = "Non Attiva"
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(232, 608)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(359, 26)
        Me.Text1.TabIndex = 8
        Me.Text1.Text = "Prova"
        '
        'CmdEsci
        '
        Me.CmdEsci.BackColor = System.Drawing.SystemColors.Control
        Me.CmdEsci.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdEsci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdEsci.Location = New System.Drawing.Point(428, 342)
        Me.CmdEsci.Name = "CmdEsci"
        Me.CmdEsci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdEsci.Size = New System.Drawing.Size(128, 46)
        Me.CmdEsci.TabIndex = 4
        Me.CmdEsci.Text = "&Esci"
        Me.CmdEsci.UseVisualStyleBackColor = False
        '
        'CmdAvanti
        '
        Me.CmdAvanti.BackColor = System.Drawing.SystemColors.Control
        Me.CmdAvanti.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdAvanti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdAvanti.Location = New System.Drawing.Point(562, 342)
        Me.CmdAvanti.Name = "CmdAvanti"
        Me.CmdAvanti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdAvanti.Size = New System.Drawing.Size(128, 47)
        Me.CmdAvanti.TabIndex = 0
        Me.CmdAvanti.Text = "&Avanti"
        Me.CmdAvanti.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(69, 639)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(140, 27)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Password"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(69, 608)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(140, 26)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Utente"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(54, 520)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(327, 36)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Data di scadenza del programma"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataScadenza
        '
        Me.EtiDataScadenza.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EtiDataScadenza.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiDataScadenza.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiDataScadenza.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EtiDataScadenza.Location = New System.Drawing.Point(410, 520)
        Me.EtiDataScadenza.Name = "EtiDataScadenza"
        Me.EtiDataScadenza.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiDataScadenza.Size = New System.Drawing.Size(156, 36)
        Me.EtiDataScadenza.TabIndex = 6
        Me.EtiDataScadenza.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(17, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(673, 37)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Programma Calcolo Trasmissione Cinghie"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiNotifica
        '
        Me.EtiNotifica.BackColor = System.Drawing.Color.White
        Me.EtiNotifica.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiNotifica.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiNotifica.ForeColor = System.Drawing.Color.Black
        Me.EtiNotifica.Location = New System.Drawing.Point(17, 79)
        Me.EtiNotifica.Name = "EtiNotifica"
        Me.EtiNotifica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiNotifica.Size = New System.Drawing.Size(673, 218)
        Me.EtiNotifica.TabIndex = 3
        Me.EtiNotifica.Text = "pippo"
        Me.EtiNotifica.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAutore
        '
        Me.EtiAutore.BackColor = System.Drawing.Color.White
        Me.EtiAutore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiAutore.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiAutore.ForeColor = System.Drawing.Color.Black
        Me.EtiAutore.Location = New System.Drawing.Point(17, 307)
        Me.EtiAutore.Name = "EtiAutore"
        Me.EtiAutore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiAutore.Size = New System.Drawing.Size(353, 32)
        Me.EtiAutore.TabIndex = 2
        Me.EtiAutore.Text = "Autore:       ing.  Paolo Bianchi  - Citta"
        Me.EtiAutore.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiVersione
        '
        Me.EtiVersione.BackColor = System.Drawing.Color.White
        Me.EtiVersione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiVersione.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiVersione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EtiVersione.Location = New System.Drawing.Point(384, 307)
        Me.EtiVersione.Name = "EtiVersione"
        Me.EtiVersione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiVersione.Size = New System.Drawing.Size(306, 32)
        Me.EtiVersione.TabIndex = 1
        Me.EtiVersione.Text = "Versione n° 01.01  .2001"
        Me.EtiVersione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FRMAvvioCalcoli
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.DarkCyan
        Me.ClientSize = New System.Drawing.Size(706, 401)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.CmdEsci)
        Me.Controls.Add(Me.CmdAvanti)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.EtiDataScadenza)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EtiNotifica)
        Me.Controls.Add(Me.EtiAutore)
        Me.Controls.Add(Me.EtiVersione)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(181, 102)
        Me.Name = "FRMAvvioCalcoli"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Avvio"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
