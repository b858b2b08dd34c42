' Handles two button clicks on the belt-calculation form: one fills the fields and text boxes with
' fixed sample inputs and then runs Calcola, the other runs Calcola on the current values.
Partial Public Class FrmCalcolaCinghie
    Inherits System.Windows.Forms.Form

    Private Sub ValoriProva(ByVal sender As Object, ByVal e As EventArgs) Handles CmdProva.Click
        RapportoTrasmissione = 2
        TxtRapportoTrasm.Text = RapportoTrasmissione.ToString
        PotenzaMotrice = 32
        TxtPotenza.Text = PotenzaMotrice.ToString
        NumeroGiriMotore = 1200
        TxtGiriDM.Text = NumeroGiriMotore.ToString
        ' The driven speed is derived rather than entered: 1200 / 2 gives 600, and unlike the
        ' other values it gets no text box.
        NUmeroGiriCondotta = NumeroGiriMotore / RapportoTrasmissione
        Interasse = 900
        TxtInterasse.Text = Interasse.ToString
        FattorediServizio = 1.3
        TxtFattoreServizio.Text = FattorediServizio.ToString
        DeltaInterasse = 8
        TxtDeltaInterasse.Text = DeltaInterasse.ToString
        Calcola()
    End Sub

    Private Sub CmdCalcola_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdCalcola.Click
        Calcola()
    End Sub
End Class
