' Sets up the belt-calculation form when it loads: it places the form, binds the result labels and
' grids to the belt tables, computes the coefficients and fills default inputs. All result labels
' read from the same view that feeds the results grid, so they follow whichever result row is
' current. The close button ends the whole application.
Imports System.Math

Partial Public Class FrmCalcolaCinghie
    Inherits System.Windows.Forms.Form

    Private Sub FrmCalcolaCinghie_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Mono ignores StartPosition for MDI children, whose maximized MDI area has no size yet
        ' here: centred on the screen's working area, not past the MDI area's left/top edge.
        Dim Area = Screen.FromControl(Me).WorkingArea.Size
        ' With a 1920x1040 working area and an 800x600 form, the form goes to (560, 220); a form
        ' wider or taller than the area is pinned at 0 on that axis rather than going negative.
        If IsMdiChild Then Location = New Point(Max(0, (Area.Width - Width) \ 2), Max(0, (Area.Height - Height) \ 2))
        ' A failure in binding or coefficient calculation is reported, and the Finally block still
        ' brings the input group forward and puts focus on the power field.
        Try
            InizializzaBinding()
            CalcolaCoefficientiCinghie()
            PercInterasse = DeltaPercInt
            ' The integer 0 converts to False, so this field starts disabled.
            TxtGiriDC.Enabled = 0
            TxtPercInterasse.Text = PercInterasse.ToString
            TxtFattoreServizio.Text = 1
            TxtPercInterasse.Text = DeltaPercInt.ToString
            TxtPercRappTrasm.Text = DeltaPercNG.ToString
        Catch ex As Exception
            MostraErrore(ex, "Calcola coefficienti")
        Finally
            GruppoDati.BringToFront()
            TxtPotenza.Focus()

        End Try

    End Sub
    ''' <summary>
    ''' Each label binds to the same DataView object as GrdRisultati, so they share one currency
    ''' manager and show the row selected in the grid.
    ''' </summary>
    Private Sub InizializzaBinding()
        DVRisultatiCinghie.Table = DSCinghie.Tables("RisultatiCinghia")
        GrdRisultati.DataSource = DVRisultatiCinghie
        GrdRisultatoRaggruppato.AutoGenerateColumns = True
        GrdRisultatoRaggruppato.DataSource = DSCinghie.Tables("RisultatoRaggruppato")

        Try

            ' With formatting enabled, "N0" shows the value rounded to a whole number with group
            ' separators, e.g. 1250.4 becomes "1,250" in an English culture.
            EtiDiamMotrice.DataBindings.Add("Text", DVRisultatiCinghie, "Diametro1", True, _
                                                    DataSourceUpdateMode.OnValidation, Nothing, "N0")
            EtiDiamCondotta.DataBindings.Add("Text", DVRisultatiCinghie, "Diametro2", True, _
                                                   DataSourceUpdateMode.OnValidation, Nothing, "N0")
            EtiRapportoTrasmEffettivo.DataBindings.Add("Text", DVRisultatiCinghie, "RapportoTRasmCalcolato", True, _
                                                   DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiAngolo1.DataBindings.Add("Text", DVRisultatiCinghie, "Angolo1", True, _
                                           DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiAngolo2.DataBindings.Add("Text", DVRisultatiCinghie, "Angolo2", True, _
                                           DataSourceUpdateMode.OnValidation, Nothing, "N2")

            EtiInterasse.DataBindings.Add("Text", DVRisultatiCinghie, "InterasseCalcolato", True, _
                             DataSourceUpdateMode.OnValidation, Nothing, "N0")
            EtiCL.DataBindings.Add("Text", DVRisultatiCinghie, "CoeffCL", True, _
                                           DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiCalfa.DataBindings.Add("Text", DVRisultatiCinghie, "CoeffCalfa", True, _
                                           DataSourceUpdateMode.OnValidation, Nothing, "N2")
            ' These two bind without a format string, so the raw column text is shown.
            EtiTipoCinghia.DataBindings.Add("Text", DVRisultatiCinghie, "NomeTipoSezione")
            EtiCodiceCinghia.DataBindings.Add("Text", DVRisultatiCinghie, "CodiceCinghia")
            EtiPotenzaBase.DataBindings.Add("Text", DVRisultatiCinghie, "PotenzaBaseUNI8980", True, _
                                           DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiPotenzaAddizionale.DataBindings.Add("Text", DVRisultatiCinghie, "PotenzaAddizionaleUNI8980", True, _
             DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiPotenzaEffettiva.DataBindings.Add("Text", DVRisultatiCinghie, "PotenzaEffettiva", True, _
                                           DataSourceUpdateMode.OnValidation, Nothing, "N2")
            ' The count is shown with two decimals, e.g. 2.37, not rounded to a whole belt.
            EtiNumeroCinghie.DataBindings.Add("Text", DVRisultatiCinghie, "NumeroCinghie", True, _
                                           DataSourceUpdateMode.OnValidation, Nothing, "N2")

            EtiTMag.DataBindings.Add("Text", DVRisultatiCinghie, "TMagMax", True, _
                                           DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiTmin.DataBindings.Add("Text", DVRisultatiCinghie, "Tminmax", True, _
                                           DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiVelCinghia.DataBindings.Add("Text", DVRisultatiCinghie, "Vper", True, _
                                          DataSourceUpdateMode.OnValidation, Nothing, "N2")


        Catch ex As Exception
            MostraErrore(ex, "Associa dati")
        End Try
        ' This runs even after a binding error, since the Catch does not exit the method.
        MsgBar("Associato", 0)
    End Sub


    ''' <summary>
    ''' End stops the process at once, without raising FormClosing or closing events on this or any
    ''' other form.
    ''' </summary>
    Private Sub CmdChiude_Click(sender As System.Object, e As System.EventArgs) Handles CmdChiude.Click
        End
    End Sub

End Class
