' Runs a belt-drive selection window. Text-change handlers parse the speed, ratio, power,
' service-factor and centre-distance boxes into shared variables, derive whichever quantity was
' not typed, and call Calcola after each edit the user makes. Calcola searches the DataSetCinghie
' tables for every section of the chosen belt type, trying each small pulley diameter, each
' matching large one and each standard belt length, and writes each acceptable combination with
' its belt count and tensions to RisultatiCinghia. The grouped grid then filters that detail view
' by section. Every input change first clears both result tables, and focus checks stop the values
' written back by the handlers from looping or recalculating.
Imports CalcoliMeccanici.VBInizio
Imports CalcoliMeccanici.VBCalcoliMeccanici
Imports CalcoliMeccanici.VBCalcolaCinghie
Partial Public Class FrmCalcolaCinghie
    Inherits System.Windows.Forms.Form

    Private Sub TxtTrasmissione_TextChanged(sender As Object, e As EventArgs) _
        Handles TxtGiriDC.TextChanged, TxtGiriDM.TextChanged, TxtRapportoTrasm.TextChanged
        ' Only text typed into the focused box is handled. The values this handler writes into the
        ' other boxes raise TextChanged again, but those boxes have no focus and leave here, which
        ' prevents recursion and repeated calculation.
        If sender.focused = False Then Exit Sub

        ' Any change of the inputs empties both result tables, so no result from older data stays
        ' visible while the new values are incomplete.
        DSCinghie.RisultatiCinghia.Clear()
        DSCinghie.RisultatoRaggruppato.Clear()
        ' The checked mode picks which of motor speed, driven speed and ratio is derived from the
        ' other two. Motor 1450 rpm and ratio 2.5 give a driven speed of 580. Driven 580 and ratio
        ' 2.5 give a motor speed of 1450. Motor 1450 and driven 580 give a ratio of 2.5.
        If Ck_n1_i.Checked Then
            Try
                ' Convert.ToSingle throws on an empty or non-numeric box, parsed with the current
                ' culture, so the derived box is blanked and the handler leaves without
                ' calculating.
                RapportoTrasmissione = Convert.ToSingle(TxtRapportoTrasm.Text)
                NumeroGiriMotore = Convert.ToSingle(TxtGiriDM.Text)
            Catch ex As Exception
                TxtGiriDC.Text = ""
                Exit Sub
            End Try
            ' A zero or negative input makes the derived value 0, which the '####.#' custom format
            ' prints as an empty box.
            If NumeroGiriMotore > 0.0 And RapportoTrasmissione > 0.0 Then
                NUmeroGiriCondotta = NumeroGiriMotore / RapportoTrasmissione
            Else
                NUmeroGiriCondotta = 0.0
            End If
            TxtGiriDC.Text = NUmeroGiriCondotta.ToString("####.#")
        ElseIf Ck_n2_i.Checked Then
            Try

                RapportoTrasmissione = Convert.ToSingle(TxtRapportoTrasm.Text)
                NUmeroGiriCondotta = Convert.ToSingle(TxtGiriDC.Text)

            Catch ex As Exception
                TxtGiriDM.Text = ""
                Exit Sub
            End Try

            If NUmeroGiriCondotta > 0.0 And RapportoTrasmissione > 0.0 Then
                NumeroGiriMotore = NUmeroGiriCondotta * RapportoTrasmissione
            Else
                NumeroGiriMotore = 0.0
            End If
            TxtGiriDM.Text = NumeroGiriMotore.ToString("####.#")
        ElseIf Ck_n1_n2.Checked Then
            Try

                NumeroGiriMotore = Convert.ToSingle(TxtGiriDM.Text)
                NUmeroGiriCondotta = Convert.ToSingle(TxtGiriDC.Text)

            Catch ex As Exception
                TxtRapportoTrasm.Text = ""
                Exit Sub
            End Try

            If NUmeroGiriCondotta > 0.0 And NumeroGiriMotore > 0.0 Then
                ' In this mode the ratio box is blanked directly when either speed is not
                ' positive, and a valid ratio is shown with two decimals.
                RapportoTrasmissione = NumeroGiriMotore / NUmeroGiriCondotta
                TxtRapportoTrasm.Text = RapportoTrasmissione.ToString("####.##")
            Else
                RapportoTrasmissione = 0.0
                TxtRapportoTrasm.Text = ""
            End If
        End If

        ' Angular speed of the motor in rad/s: 1450 rpm gives 2 × π × 1450 / 60 ≈ 151.8.
        OmegaMotore = 2 * Math.PI * NumeroGiriMotore / 60.0

        ' The label receives the driven speed in its default text format.
        EtiCodiceCinghia.Text = NUmeroGiriCondotta.ToString

        ' Focus was already required on entry, so every edit that gets past the parsing step
        ' reaches Calcola.
        If sender.focused = True Then
            Calcola()
        End If
    End Sub

    Private Sub TxtPercRappTrasm_TextChanged(sender As Object, e As EventArgs) Handles TxtPercRappTrasm.TextChanged
        Try
            ' The tolerance is stored as a percentage and read by Calcola when checking the
            ' achieved ratio. Unparsable text leaves 0, which no candidate can meet because the
            ' relative deviation is never below 0. Changing it neither clears the results nor
            ' recalculates.
            DeltaPercNG = Convert.ToSingle(sender.text)
        Catch ex As Exception
            DeltaPercNG = 0.0
            Exit Sub
        End Try
    End Sub

    Private Sub TxtDati_TextChanged(sender As Object, e As EventArgs) Handles TxtPercInterasse.TextChanged, TxtPotenza.TextChanged, TxtDeltaInterasse.TextChanged, TxtFattoreServizio.TextChanged, TxtInterasse.TextChanged
        ' The late-bound sender name selects which variable to update; the totals after the Select
        ' are recomputed whichever field changed.
        Dim NomeControllo = CStr(sender.name)

        DSCinghie.RisultatiCinghia.Clear()
        DSCinghie.RisultatoRaggruppato.Clear()

        ' StrValore, with dots turned into commas, is used only when parsing the centre distance;
        ' the other fields are parsed from their raw text.
        Dim StrValore = Replace(CStr(sender.text), ".", ",")

        Select Case NomeControllo
            Case "TxtPotenza"

                If TxtPotenza.Text = "" Then
                    PotenzaMotrice = 0.0
                Else
                    ' Single.TryParse sets the value to 0 when the text cannot be read, so bad
                    ' input counts as zero power rather than keeping the old value.
                    Single.TryParse(TxtPotenza.Text, PotenzaMotrice)
                End If

            Case "TxtFattoreServizio"
                If TxtFattoreServizio.Text = "" Then
                    ' An empty service factor means 1, leaving the power uncorrected.
                    FattorediServizio = 1
                Else
                    Single.TryParse(TxtFattoreServizio.Text, FattorediServizio)
                End If
            Case "TxtInterasse"
                If TxtInterasse.Text = "" Then
                    Interasse = 0.0
                Else
                    Single.TryParse(StrValore, Interasse)
                End If

                ' With a percentage already set, a new centre distance rescales the allowance: 500
                ' at 5 % gives 25. Writing TxtDeltaInterasse re-enters this handler for that box,
                ' which parses the value but, having no focus, does not write the percentage back.
                If PercInterasse > 0.0 Then
                    DeltaInterasse = Interasse * PercInterasse / 100
                    TxtDeltaInterasse.Text = DeltaInterasse.ToString
                End If
            Case "TxtPercInterasse"
                If TxtPercInterasse.Text = "" Then
                    PercInterasse = 0.0
                Else
                    Single.TryParse(TxtPercInterasse.Text, PercInterasse)
                End If
                ' The focus test breaks the cycle between the two allowance boxes: this branch
                ' writes the delta, and the delta branch rewrites the percentage only when the
                ' delta box itself has focus.
                If TxtPercInterasse.Focused Then

                    DeltaInterasse = Interasse * PercInterasse / 100
                    TxtDeltaInterasse.Text = DeltaInterasse.ToString

                End If
            Case "TxtDeltaInterasse"

                If TxtDeltaInterasse.Text = "" Then
                    DeltaInterasse = 0.0
                Else
                    Single.TryParse(TxtDeltaInterasse.Text, DeltaInterasse)
                End If

                ' Reverse of the percentage case: 25 on a centre distance of 500 gives 5. With no
                ' centre distance the percentage is 0, which '####.##' shows as an empty box.
                If TxtDeltaInterasse.Focused Then


                    If Interasse > 0 Then
                        PercInterasse = DeltaInterasse / Interasse * 100
                    Else
                        PercInterasse = 0.0
                    End If

                    TxtPercInterasse.Text = PercInterasse.ToString("####.##")
                End If

        End Select

        ' Design power used by Calcola for the belt count: 7.5 with a service factor of 1.2 gives
        ' 9.
        PotenzaCorretta = PotenzaMotrice * FattorediServizio
        EtiPotenzaCorretta.Text = PotenzaCorretta.ToString

        ' The allowance gives the centre-distance range Calcola uses to bound belt lengths: 500 ±
        ' 25 gives 475 to 525.
        InterasseMassimo = Interasse + DeltaInterasse
        InterasseMinimo = Interasse - DeltaInterasse

        EtiInterasseMassimo.Text = InterasseMassimo.ToString
        EtiInterasseMInimo.Text = InterasseMinimo.ToString

        ' Only a user edit recalculates; values this handler writes into other boxes arrive from
        ' boxes without focus and stop here.
        If sender.focused = True Then
            Calcola()
        End If

    End Sub

    Private Sub Ck_n1_n2_CheckedChanged(sender As Object, e As EventArgs) Handles Ck_n2_i.CheckedChanged, Ck_n1_n2.CheckedChanged, Ck_n1_i.CheckedChanged
        ' All three boxes are re-enabled first. The one matching the sender is then disabled,
        ' blanked and its variable zeroed, so it becomes the quantity TxtTrasmissione_TextChanged
        ' derives in that mode.
        TxtGiriDC.Enabled = True
        TxtGiriDM.Enabled = True
        TxtRapportoTrasm.Enabled = True

        DSCinghie.RisultatiCinghia.Clear()
        DSCinghie.RisultatoRaggruppato.Clear()

        ' The choice is made from the sender's name only, whatever its new Checked state.
        Select Case sender.name
            Case "Ck_n1_n2"
                TxtRapportoTrasm.Enabled = False
                ' Blanking the text raises TextChanged on a box without focus, so no calculation
                ' is triggered.
                TxtRapportoTrasm.Text = ""
                RapportoTrasmissione = 0.0

            Case "Ck_n1_i"
                TxtGiriDC.Enabled = False
                TxtGiriDC.Text = ""
                NUmeroGiriCondotta = 0.0

            Case "Ck_n2_i"
                TxtGiriDM.Enabled = False
                TxtGiriDM.Text = ""
                NumeroGiriMotore = 0.0

        End Select

    End Sub

    Private Sub Trasmissione_EnabledChanged(sender As Object, e As EventArgs) Handles TxtRapportoTrasm.EnabledChanged, TxtGiriDM.EnabledChanged, TxtGiriDC.EnabledChanged
        ' Disabled boxes, which hold the derived quantity, are tinted light cyan; re-enabled ones
        ' return to white.
        If sender.enabled = False Then
            sender.BackColor = Color.FromArgb(192, 255, 255)
        Else
            sender.BackColor = Color.White
        End If
    End Sub

    Private Sub TxtCella_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtGiriDM.KeyPress, TxtRapportoTrasm.KeyPress, TxtPotenza.KeyPress, TxtFattoreServizio.KeyPress

        Dim KeyVal As Short

        ' Asc gives the code of the typed character. SepC is first mapped to Sep, and the
        ' resulting code then decides whether the key is kept.
        KeyVal = Asc(e.keychar)

        If KeyVal = SepC Then
            KeyVal = Sep
        End If

        ' Accepted codes are 8 (backspace), 24, 44 (comma), 45 (minus), 46 (dot) and the digits 48
        ' to 57; any other code becomes 0. For example 'a' (97) and a space (32) become 0, while
        ' '7' (55) passes.
        If KeyVal < 48 And KeyVal <> 24 And KeyVal <> 8 And KeyVal <> 45 And KeyVal <> 46 And KeyVal <> 44 Then
            KeyVal = 0
        Else
            If KeyVal > 57 Then
                KeyVal = 0
            End If
        End If

        ' The possibly changed code is written back into the event, so the box receives code 0 in
        ' place of a rejected key.
        e.KeyChar = Chr(KeyVal)
    End Sub



    Private Sub Tasto_Down(sender As Object, e As KeyEventArgs) Handles TxtRapportoTrasm.KeyDown, TxtGiriDC.KeyDown, TxtGiriDM.KeyDown, TxtRendimento.KeyDown, TxtPotenza.KeyDown, TxtInterasse.KeyDown, TxtFattoreServizio.KeyDown, TxtDeltaInterasse.KeyDown, TxtPercInterasse.KeyDown, Ck_n1_i.KeyDown
        Dim Nomecontrollo = CStr(sender.name)
        Dim tasto = CInt(e.KeyValue)

        ' Enter without Ctrl moves focus onward like Tab, and SuppressKeyPress keeps the Enter
        ' from reaching the box. Ctrl+Enter is left to the control.
        If tasto = Keys.Enter Then
            If e.Control = False Then
                e.SuppressKeyPress = True

                ' From the ratio box, focus jumps straight to the power box instead of following
                ' the tab order.
                If Nomecontrollo = "TxtRapportoTrasm" Then
                    TxtPotenza.Focus()
                Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If

            End If
        End If
    End Sub


    Private Sub Controllo_Lascia(sender As Object, e As EventArgs) Handles TxtDeltaInterasse.Leave, TxtGiriDC.Leave, TxtFattoreServizio.Leave, TxtGiriDM.Leave, TxtInterasse.Leave, TxtPercInterasse.Leave, TxtPotenza.Leave, TxtRendimento.Leave, TxtRapportoTrasm.Leave, TxtPercRappTrasm.Leave
        ' Together with Controllo_Enter, this highlights the box being edited in yellow and
        ' restores white on leaving.
        sender.backcolor = Color.White
    End Sub
    Private Sub Controllo_Enter(sender As Object, e As EventArgs) Handles TxtDeltaInterasse.Enter, TxtGiriDC.Enter, TxtGiriDM.Enter, TxtFattoreServizio.Enter, TxtInterasse.Enter, TxtPercInterasse.Enter, TxtPercRappTrasm.Enter, TxtPotenza.Enter, TxtRendimento.Enter, TxtRapportoTrasm.Enter
        sender.backcolor = Color.Yellow
    End Sub

    Private Sub GrdRisultatoRaggruppato_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles GrdRisultatoRaggruppato.RowEnter
        Dim riga As Integer
        Dim filtro As String
        Const colonnaNomeTipoSezione As Integer = 0


        ' The first cell of the entered row holds the section name used as the filter.
        riga = e.RowIndex
        '---non modificare questa riga
        filtro = CStr(GrdRisultatoRaggruppato.Rows(riga).Cells(colonnaNomeTipoSezione).Value)
        '----
        ' Mono's grid keeps stale rows when the list shrinks below its current row, so the
        ' current row goes back to the first before the filter changes.
        BindingContext(DVRisultatiCinghie).Position = 0
        Select Case filtro
            Case "Tutte"
                ' The row labelled 'Tutte' removes the filter so every result shows.
                DVRisultatiCinghie.RowFilter = Nothing
            Case Else
                '----
                Dim FiltroMOD As String
                ' LIKE without wildcards matches the section name exactly.
                FiltroMOD = "NomeTipoSezione like '" & filtro & "'"
                '----
                DVRisultatiCinghie.RowFilter = FiltroMOD
        End Select
        ' Results are ordered by section and, within each section, by belt count from most to
        ' fewest.
        DVRisultatiCinghie.Sort = "NomeTipoSezione ASC,  NumeroCinghie DESC"

        Dim n As Integer
        ' The current cell moves to the last row, which after this sort is the fewest-belt option
        ' of the last section; an empty grid is left alone.
        n = GrdRisultati.Rows.Count - 1
        If n >= 0 Then
            Me.GrdRisultati.CurrentCell = GrdRisultati(0, GrdRisultati.RowCount - 1)
        End If

    End Sub

    Private Sub CmdSalva_Click(sender As Object, e As EventArgs) Handles CmdSalva.Click

        Dim Data As Date
        ' The short-date string round trip gives today at midnight, so ToOADate yields a whole day
        ' number.
        Data = CDate(Today.ToShortDateString)
        ' Nome only appears in the dialog description; the file written is always Cinghie.xml in
        ' the chosen folder, replacing any file of that name.
        Dim Nome = "Cinghie" & "_" & Data.ToOADate.ToString
        Dim NomeFile = "Cinghie"

        Dim FB As New FolderBrowserDialog
        FB.Description = "Scegliere la cartella di memorizzazione, file: " & Nome
        FB.SelectedPath = CartellaArchivi
        If FB.ShowDialog = Windows.Forms.DialogResult.OK Then
            NomeFile = FB.SelectedPath & "\" & NomeFile & ".xml"
            ' WriteXml saves every table of the data set, archive tables and results alike, as
            ' data without its schema.
            DSCinghie.WriteXml(NomeFile)
        End If


    End Sub

    Private Sub ApreArchivi_Click(sender As Object, e As EventArgs) Handles MnuCoefficienti.Click, Mnusezioni.Click, MnuPotenze.Click, MnuLunghezze.Click, MnuDiametri.Click, CmdSCegliTipo.Click, CmdApriServizio.Click
        ' The late-bound name of the clicked menu item or button picks the archive or helper
        ' window, and each is shown modally.
        Select Case sender.name
            Case "Mnusezioni"
                FrmArchiviSezioni.ShowDialog()
            Case "MnuLunghezze"
                FrmArchiviLunghezze.ShowDialog()
            Case "MnuDiametri"
                FrmArchiviDiametri.ShowDialog()
            Case "MnuPotenze"
                FrmTabellaPotenzeCinghie.ShowDialog()
            Case "MnuCoefficienti"
                FrmArchiviCoefficienti.ShowDialog()
            Case "CmdSCegliTipo"
                FrmSceltaTipoCinghia.ShowDialog()
            Case "CmdApriServizio"
                FrmFattoreServizio.ShowDialog()
        End Select

    End Sub

    Private Sub Calcola()
        Const NomeProgramma = "Calcolo"

        Dim nErrore As Integer = 0
        VBInizio.MsgBar(NomeProgramma, 0)

        EtiDiametroMaxDM.Text = ""
        EtiDiametroMaxDC.Text = ""

        ' Calculation needs a non-zero centre distance and a positive motor speed and ratio;
        ' otherwise the message bar reports it and nothing is computed.
        If Interasse = 0.0 Then
            nErrore = 1
        ElseIf NumeroGiriMotore <= 0.0 Then
            nErrore = 1
        ElseIf RapportoTrasmissione <= 0.0 Then
            nErrore = 1
        End If
        If nErrore > 0 Then
            MsgBar("Calcoli non effettuati", 0)
            Exit Sub
        End If

        Dim DMinore As Integer
        ' DiametroMinoreMassimo's result, from the ratio and centre distance, is the largest
        ' small-pulley diameter tried; a non-positive value stops the calculation.
        DMinore = DiametroMinoreMassimo(RapportoTrasmissione, Interasse)

        If DMinore <= 0 Then
            MsgBar("Errore nei dati forniti", 0)
            Exit Sub
        End If


        Dim TipoCinghia As String
        TipoCinghia = FRmInizio.FiltroTipoCinghia


        ' Shows that limit and the matching large diameter, for example 180 and 180 × 2.4 = 432.
        EtiDiametroMaxDM.Text = DMinore.ToString("###")
        EtiDiametroMaxDC.Text = (DMinore * RapportoTrasmissione).ToString("###")

        ' The result rows are rebuilt from scratch, so Numero restarts at 1.
        DSCinghie.Tables("RisultatiCinghia").Clear()

        Dim GiriMotore As Single

        ' GiriMotore is a local copy of the motor speed, passed to the additional-power and
        ' length-coefficient calls.
        GiriMotore = NumeroGiriMotore


        Dim DiamPiccBase As Integer
        Dim DPICCRidotto As Integer

        ' Same call as above; the value is the upper bound in the small-pulley filter.
        DiamPiccBase = DiametroMinoreMassimo(RapportoTrasmissione, Interasse)
        DPICCRidotto = CInt(DiamPiccBase * RapportoTrasmissione)


        Try

            Dim drTipoSezione As DataRow

            ' The search runs through each section of the chosen belt type, each small diameter up
            ' to the limit, each large diameter within ±5 % of small × ratio, and each standard
            ' length between the pitch lengths at minimum and maximum centre distance. Every
            ' combination needing fewer than 10 belts with a ratio inside the tolerance becomes a
            ' result row.
            For Each drTipoSezione In DSCinghie.Tables("TipoSezione").Select("CodiceTipoCinghia like '" & TipoCinghia & "'")

                Dim NomeSezione As String = CStr(drTipoSezione("nometiposezione"))
                Dim TipoSezione As String = CStr(drTipoSezione("codicetiposezione"))
                ' The section's reference length, which Coeff_CL compares with each candidate
                ' length.
                Dim LunghezzaInterna As Single = CSng(drTipoSezione("LunghezzaRiferimento"))


                Dim TrovaDiamPicc1 As String
                Dim TrovaDiamPicc2 As String
                TrovaDiamPicc1 = "CodiceTipoSezione like '" & TipoSezione & "' and Diametri <= " & DiamPiccBase
                TrovaDiamPicc2 = "CodiceTipoSezione like '" & TipoSezione & "' and Diametri <= " & DPICCRidotto


                '----------------CalcoloCoefficientiUNI8990
                '----------------
                Dim ArrayCoefficienti(4) As Decimal

                ' ArrayCoefficienti is handed over for this section and then read by the two power
                ' functions; element 4 also goes to Coeff_CLUNI8980.
                CoefficientiUNI8990(TipoSezione, ArrayCoefficienti)



                For Each drDiamPulegge In DSCinghie.Tables("DiametriPulegge").Select(TrovaDiamPicc1)

                    Dim nDiamPiccoRid As Integer
                    Dim NDiamPicc0 As Integer

                    NDiamPicc0 = CInt(drDiamPulegge("Diametri"))


                    ' Target large diameter for this small one: 100 at ratio 2.4 gives 240, so the
                    ' window below is 228 to 252.
                    nDiamPiccoRid = CInt(NDiamPicc0 * RapportoTrasmissione)
                    Dim nDiamPiccmaggiorato, NDiamPiccminorato As Single

                    NDiamPiccminorato = 0.95 * nDiamPiccoRid
                    nDiamPiccmaggiorato = 1.05 * nDiamPiccoRid

                    Dim FiltroDiamPuleg2 As String
                    FiltroDiamPuleg2 = "CodiceTipoSezione like '" & _
                                TipoSezione & "' and " & _
                                "Diametri >= " & NDiamPiccminorato & "" & " and " & _
                                "Diametri <= " & nDiamPiccmaggiorato & ""
                    ' Singles are concatenated using the current culture, which may print a
                    ' decimal comma such as 232,75. DataTable.Select needs a dot, so commas are
                    ' swapped.
                    FiltroDiamPuleg2 = FiltroDiamPuleg2.Replace(",", ".")

                    '----filtro Secondo Diametro
                    Try

                        For Each drDiampuleg2 In DSCinghie.Tables("DiametriPulegge").Select(FiltroDiamPuleg2)

                            '----30/12/2011
                            Dim LunghezzaPrimitivaMinima, LunghezzaPrimitivaMassima, LunghezzaPrimitivaMedia As Integer
                            Dim nDiamPicco1 As Integer

                            '----------------
                            '----calcolo di nDiampicco(n)
                            '----------------

                            nDiamPicco1 = CInt(drDiampuleg2("Diametri"))


                            ' Pitch lengths at minimum, maximum and nominal centre distance. The
                            ' first two bound the standard lengths searched below.
                            LunghezzaPrimitivaMinima = CLunghezzaPrimitiva(nDiamPicco1, NDiamPicc0, InterasseMinimo)
                            LunghezzaPrimitivaMassima = CLunghezzaPrimitiva(nDiamPicco1, NDiamPicc0, InterasseMassimo)
                            ' The pitch length at nominal centre distance is the reference for
                            ' correcting the centre distance to a standard length.
                            LunghezzaPrimitivaMedia = CLunghezzaPrimitiva(nDiamPicco1, NDiamPicc0, Interasse)

                            Dim TrovaLunghezzaPrimitiva1 As String
                            ' Only standard lengths of this section inside that pitch-length range
                            ' are tried.
                            TrovaLunghezzaPrimitiva1 = "CodiceTipoSezione like '" & TipoSezione & _
                                            "' and Lunghezzaprim >= " & LunghezzaPrimitivaMinima & " and Lunghezzaprim <= " & LunghezzaPrimitivaMassima


                            '----filtro Lunghezza Primitiva
                            For Each drLunghPrimitiva In DSCinghie.Tables("LunghezzeCinghie").Select(TrovaLunghezzaPrimitiva1)

                                Try

                                    '------------
                                    '----calcolo Interasse INIZIO
                                    '------------

                                    Dim NLunghPrimitiva1 As Integer
                                    Dim InterasseCorretto As Single

                                    ' Late-bound conversion of the column value to Integer.
                                    NLunghPrimitiva1 = drLunghPrimitiva("LunghezzaPrim")

                                    ' The nominal centre distance is adjusted to the chosen
                                    ' standard length, given the nominal pitch length; the result
                                    ' feeds the wrap angle and the stored ratio of centre
                                    ' distances.
                                    InterasseCorretto = VBCalcolaCinghie.InterasseCorretto(Interasse, LunghezzaPrimitivaMedia, NLunghPrimitiva1)

                                    '----fine InterasseCorretto


                                    Dim RapportoTrasmCalcolato As Single = nDiamPicco1 / NDiamPicc0

                                    ' RapportoTrasmCalcolato above uses '/' on two Integers, which
                                    ' gives a floating ratio: 250/100 gives 2.5.
                                    Dim PBU8980 As Single
                                    Dim PAU8980 As Single
                                    Dim sCAL As Single
                                    Dim sCL_UNI As Single

                                    ' Base power depends on motor speed and small diameter;
                                    ' additional power also uses the achieved ratio.
                                    PBU8980 = CalcolaPotenzaBaseUNI8980(ArrayCoefficienti, NumeroGiriMotore, NDiamPicc0)
                                    PAU8980 = CalcolaPotenzaAddizionaleUNI8980(ArrayCoefficienti, GiriMotore, NDiamPicc0, RapportoTrasmCalcolato)

                                    Dim sCL As Single

                                    ' sCL, from the reference and candidate lengths, enters the
                                    ' power; sCL_UNI is only stored in the result row.
                                    sCL = Coeff_CL(LunghezzaInterna, NLunghPrimitiva1)

                                    sCL_UNI = Coeff_CLUNI8980(NLunghPrimitiva1, LunghezzaPrimitivaMedia, ArrayCoefficienti(4), NDiamPicc0, GiriMotore)

                                    Dim AngoloAvvolgimentoalfa As Single

                                    ' Wrap angle from both diameters and the corrected centre
                                    ' distance, in degrees as the tension step shows. Coeff_CAlfa
                                    ' turns it into a correction factor.
                                    AngoloAvvolgimentoalfa = AngoloAvvolgimento(nDiamPicco1, NDiamPicc0, InterasseCorretto)

                                    sCAL = Coeff_CAlfa(AngoloAvvolgimentoalfa)

                                    Dim PBUtile_N As Single

                                    ' Power one belt can carry: (2.0 + 0.3) × 0.95 × 0.9 ≈ 1.97.
                                    PBUtile_N = (PBU8980 + PAU8980) * sCL * sCAL


                                    Dim NrCinghie As Single

                                    ' Belts needed: 9 / 1.97 ≈ 4.58. If per-belt power is 0, the
                                    ' Single division gives Infinity or NaN, and both fail the <
                                    ' 10 test, so the combination is dropped. A design power of
                                    ' zero gives 0, which passes.
                                    NrCinghie = PotenzaCorretta / PBUtile_N

                                    '------------
                                    '------------

                                    '---verifiche finali
                                    If NrCinghie < 10 Then

                                        Dim Tens_Max As Single
                                        Dim Tens_Min As Single

                                        Dim dP As Single


                                        ' This is the relative deviation of the achieved ratio
                                        ' D2/D1 from the requested one, as a fraction: 250/100
                                        ' against 2.4 gives 0.0417. DeltaPercNG is a percentage,
                                        ' so it is divided by 100 before the comparison.
                                        dP = Math.Abs((RapportoTrasmCalcolato - RapportoTrasmissione) / RapportoTrasmissione)

                                        ' A tolerance of 5 gives 0.05, so the 0.0417 deviation
                                        ' passes; a tolerance of 0 rejects every candidate.
                                        If dP < DeltaPercNG / 100 Then

                                            Dim T1max As Single
                                            Dim T1min As Single
                                            Dim T2max As Single
                                            Dim T2min As Single
                                            Dim EspoTi As Single
                                            Dim EspoTi_Dai As Single

                                            Dim EspoTi2 As Single
                                            Dim EspoTi2_no As Single

                                            ' Effective pull on the small pulley: 60000·P/(2π·n1)
                                            ' is the torque from the power, and D1/2000 is the
                                            ' radius. With power in kW and diameters in mm the
                                            ' result is in newtons; for example 1.97 at 1450 rpm
                                            ' on 100 gives about 259.
                                            Tens_Max = 60000 * PBUtile_N / (2 * Math.PI * NumeroGiriMotore) / (NDiamPicc0 / 2000)

                                            ' The angle is turned to radians and multiplied by
                                            ' 0.3, and EspoTi2 is e raised to that value, so 170°
                                            ' gives 0.89 and about 2.44.
                                            EspoTi = 0.3 * AngoloAvvolgimentoalfa * Math.PI / 180

                                            '----Coefficiente di Eulero
                                            EspoTi2 = Math.E ^ EspoTi

                                            ' The two tensions satisfy T1max / T1min = EspoTi2 and
                                            ' T1max − T1min = Tens_Max: with 259 and 2.44, T1min ≈
                                            ' 180 and T1max ≈ 439.
                                            T1min = Tens_Max / (EspoTi2 - 1)
                                            T1max = T1min * EspoTi2

                                            ' Same construction on the driven pulley, using the
                                            ' driven speed, D2 and the angle 360 − α.
                                            Tens_Min = 60000 * PBUtile_N / (2 * Math.PI * NUmeroGiriCondotta) / (nDiamPicco1 / 2000)

                                            EspoTi_Dai = 0.3 * (360 - AngoloAvvolgimentoalfa) * Math.PI / 180

                                            EspoTi2_no = Math.E ^ EspoTi_Dai

                                            T2min = Tens_Min / (EspoTi2_no - 1)
                                            T2max = T2min * EspoTi2_no

                                            '11/05/2014
                                            '---------------
                                            '----TABELLA FINALE
                                            '---------------

                                            Dim dr As DataRow
                                            dr = DSCinghie.Tables("RisultatiCinghia").NewRow

                                            dr("CodiceTipoSezione") = TipoSezione
                                            ' Numero numbers the rows 1, 2, 3 in the order they
                                            ' are added.
                                            dr("Numero") = DSCinghie.Tables("RisultatiCinghia").Rows.Count + 1
                                            dr("NomeTipoSezione") = NomeSezione
                                            dr("RPM") = NumeroGiriMotore
                                            dr("Diametro1") = NDiamPicc0
                                            dr("Diametro2") = nDiamPicco1
                                            dr("LunghezzaPrimitiva") = drLunghPrimitiva("LunghezzaPrim")
                                            dr("AngoloAlfa") = AngoloAvvolgimentoalfa
                                            dr("RapportoTrasmCalcolato") = nDiamPicco1 / NDiamPicc0
                                            dr("Interasse") = Interasse
                                            dr("InterasseCalcolato") = InterasseCorretto
                                            dr("CodiceCinghia") = drLunghPrimitiva("CodiceCinghia")
                                            ' Both ratios store achieved over requested: 2.5/2.4 ≈
                                            ' 1.042 for the drive, and corrected over nominal for
                                            ' the centre distance.
                                            dr("RapportoRapportiTrasm") = RapportoTrasmCalcolato / RapportoTrasmissione
                                            dr("RapportoInterassi") = InterasseCorretto / Interasse
                                            dr("PotenzaBaseUNI8980") = PBU8980
                                            dr("PotenzaAddizionaleUNI8980") = PAU8980
                                            dr("CoeffCL") = sCL
                                            dr("CoeffCLUNI8980") = sCL_UNI
                                            dr("CoeffCAlfa") = sCAL
                                            ' 0.3 is added before rounding, so fractions above 0.2
                                            ' give an extra belt: 4.58 becomes 4.88 and then 5,
                                            ' while 4.1 becomes 4.4 and stays 4.
                                            dr("NumeroCinghie") = Math.Round(NrCinghie + 0.3)
                                            dr("TMag1") = T1max
                                            dr("Tmin1") = T1min
                                            dr("TMag2") = T2max
                                            dr("Tmin2") = T2min


                                            DSCinghie.Tables("RisultatiCinghia").Rows.Add(dr)


                                            '---end finale

                                        End If
                                    End If

                                Catch ex As Exception
                                    ' A failure on one length is reported and the loop moves on to
                                    ' the next length.
                                    MostraErrore(ex, "Filtra lunghezze")
                                End Try


                            Next


                        Next

                    Catch ex As Exception
                        ' A failure here abandons the remaining large diameters for this small
                        ' one; the outer loop continues with the next small diameter.
                        MostraErrore(ex, "Scelta Pulegge")
                    End Try
                Next

            Next


        Catch ex As Exception
            ' A failure at section level ends the whole search, yet the rows found so far are
            ' still counted and shown below.
            MostraErrore(ex, "Scelta Pulegge")
        End Try


        Call ContaRisultati()

        Dim n As Integer
        n = GrdRisultati.Rows.Count - 1
        If n >= 0 Then
            ' As after filtering, the last grid row becomes current when any rows exist.
            Me.GrdRisultati.CurrentCell = GrdRisultati(0, GrdRisultati.RowCount - 1)
        End If


    End Sub

    ''' <summary>
    ''' For each section with exactly four checked rows in PotenzaBase, fits C1 to C4 and appends
    ''' them. Other sections are skipped. The table is cleared first, so a window opened again does
    ''' not add the same sections twice. Always returns True.
    ''' </summary>
    Private Function CalcolaCoefficientiCinghie() As Boolean
        Dim TipoCinghia, CodiceTipoSEzione, FiltroSezioni, NomeTipoSezione As String
        DSCinghie.CoefficientiCUNI8980.Clear()

        For Each drSezione As DataSetCinghie.TipoSezioneRow In DSCinghie.TipoSezione
            ' Columns are read late-bound and converted to String implicitly, so a DBNull there
            ' would throw.
            CodiceTipoSEzione = drSezione("CodiceTipoSezione")
            NomeTipoSezione = drSezione("NomeTipoSezione")
            TipoCinghia = drSezione("CodiceTipoCinghia")
            ' CK = TRUE keeps only checked rows, and LIKE without wildcards matches the code
            ' exactly.
            FiltroSezioni = "CodiceTipoSezione like '" & CodiceTipoSEzione & "' and CK = TRUE"

            Dim drNC() As DataRow = DSCinghie.Tables("PotenzaBase").Select(FiltroSezioni)

            If drNC.Length = 4 Then
                Dim ArrayC(4) As Decimal

                ' Only indices 1 to 4 of ArrayC are stored, and a False return skips the section.
                If CalcolaCoefficientiUNI8980(drNC, ArrayC) Then
                    Dim dr As DataRow
                    dr = DSCinghie.Tables("CoefficientiCUNI8980").NewRow
                    dr("CodiceSezione") = CodiceTipoSEzione
                    dr("NomeSezione") = NomeTipoSezione
                    dr("CodiceTipoCinghia") = TipoCinghia
                    dr("C1") = ArrayC(1)
                    dr("C2") = ArrayC(2)
                    dr("C3") = ArrayC(3)
                    dr("C4") = ArrayC(4)
                    DSCinghie.Tables("CoefficientiCUNI8980").Rows.Add(dr)

                End If
            End If

        Next
        Return True


    End Function

End Class
