''' <summary>Jobs 2, 4, 5 and 10: the main window and the belt sizing window.</summary>
Public Class CinghieTest

    Private Shared Function Sezioni() As List(Of String)
        ' Each distinct section code among the current results, used to check which belt family a
        ' calculation covered.
        Return (From r In DSCinghie.RisultatiCinghia Select r.CodiceTipoSezione Distinct).ToList()
    End Function

    ''' <summary>Types into a box as a user does: the box has the focus while its text changes.</summary>
    Private Shared Sub Scrive(casella As TextBox, testo As String)
        ' Focus is set before the text, so the change arrives while the box is focused, in the
        ' same order that a user's typing produces.
        casella.Focus()
        casella.Text = testo
    End Sub

    <Fact>
    Public Sub FamigliaStatoEFinestraRiaperta()
        ApreFinestre()
        Esegui(Sub()
                   Dim inizio = Forms.FRmInizio
                   Assert.Same(inizio, Forms.FrmCalcolaCinghie.MdiParent)
                   ' The narrow family sets the filter to TRAS, renames the belt window and shows
                   ' the panel of narrow subtypes, V and SP, whose letters are checked next.
                   inizio.OpzStrette.Checked = True
                   Assert.Equal("TRAS", inizio.FiltroTipoCinghia)
                   Assert.Equal("Trapezoidali strette", Forms.FrmCalcolaCinghie.EtiNomeTipoCinghia.Text)
                   Assert.True(inizio.PnlStrette.Visible)
                   inizio.OpzTipoStretteV.Checked = True
                   Assert.Equal("V", inizio.FiltroTipoCinghiaStretta)
                   inizio.OpzTipoStretteSP.Checked = True
                   Assert.Equal("S", inizio.FiltroTipoCinghiaStretta)
                   ' Switching back to the classic family restores TRAP and hides the panel, so
                   ' later tests start from classic belts.
                   inizio.OpzClassiche.Checked = True
                   Assert.Equal("TRAP", inizio.FiltroTipoCinghia)
                   Assert.Equal("Trapezoidali classiche", Forms.FrmCalcolaCinghie.EtiNomeTipoCinghia.Text)
                   Assert.False(inizio.PnlStrette.Visible)

                   ' A second argument of -1 adds ", attendere..." to the message, and an empty
                   ' message shows "Pronto".
                   MsgBar("Calcolo", -1)
                   Assert.Equal("Calcolo, attendere...", inizio.BarraStato.Panels(0).Text)
                   MsgBar("")
                   Assert.Equal("Pronto", inizio.BarraStato.Panels(0).Text)

                   ' Closed and opened again with Cinghie, the belt window still sizes drives.
                   Forms.FrmCalcolaCinghie.Close()
                   Attendi()
                   ' The belt window is reopened through the main window's Cinghie handler, after
                   ' the Close above.
                   Gestore(inizio, "CmdCinghie_Click")
                   Attendi()
                   Assert.True(Forms.FrmCalcolaCinghie.Visible)
                   ' Thirteen distinct codes and thirteen rows mean one coefficient row per
                   ' section, so reopening the window added no duplicates.
                   Assert.Equal(13, (From r In DSCinghie.CoefficientiCUNI8980 Select r("CodiceSezione") Distinct).Count())
                   Assert.Equal(13, DSCinghie.CoefficientiCUNI8980.Count)
                   Forms.FrmCalcolaCinghie.CmdProva.PerformClick()
                   Assert.NotEmpty(DSCinghie.RisultatiCinghia)
               End Sub)
    End Sub

    <Fact>
    Public Sub DatiProvaDannoLeTrasmissioniDellaFamiglia()
        ApreFinestre()
        Esegui(Sub()
                   Dim cinghie = Forms.FrmCalcolaCinghie
                   ' The sample data loads a drive at 1200 rpm with a ratio near 2 and a centre
                   ' distance near 900 mm, and calculates it.
                   cinghie.CmdProva.PerformClick()
                   Attendi()
                   Assert.NotEmpty(DSCinghie.RisultatiCinghia)
                   Assert.All(Sezioni(), Sub(s) Assert.StartsWith("TRA", s))
                   Dim riga = DSCinghie.RisultatiCinghia(0)
                   Assert.Equal(1200, riga.RPM)
                   Assert.InRange(riga.RapportoTrasmCalcolato, 1.9, 2.1)
                   Assert.InRange(riga.InterasseCalcolato, 892, 908)
                   Assert.True(riga.PotenzaBaseUNI8980 > 0 AndAlso riga.PotenzaEffettiva > 0)
                   Assert.InRange(riga.NumeroCinghie, 1, 10)
                   Assert.True(CSng(riga("TMagMax")) > CSng(riga("TMinMax")))
                   ' The belt speed is checked as D1·n/19108 within 0.01. For example, D1 = 160
                   ' and n = 1200 give 192000/19108 ≈ 10.05.
                   Assert.InRange(CSng(riga("Vper")), riga.Diametro1 * 1200 / 19108 - 0.01, riga.Diametro1 * 1200 / 19108 + 0.01)
                   ' The length correction is C4·d·ω·log(Lc/L), Lc being the length at the given centre distance.
                   Dim c4 = CSng(DSCinghie.CoefficientiCUNI8980.Select("CodiceSezione = '" & riga.CodiceTipoSezione & "'")(0)("C4"))
                   ' Lc comes from the two pulley diameters at the 900 mm centre distance and is
                   ' truncated to whole millimetres. When it equals the belt's pitch length, the
                   ' log is 0 and so is the correction.
                   Dim lc = CInt(CLunghezzaPrimitiva(riga.Diametro2, riga.Diametro1, 900))
                   ' The comparison is made to four decimals, so the two sides must use the same
                   ' Single arithmetic.
                   Assert.Equal(c4 * riga.Diametro1 * VelocitaAngolare(1200) * Math.Log10(lc / riga.LunghezzaPrimitiva), riga.CoeffCLUNI8980, 4)

                   ' The ratio tolerance is in %: at 1 % every D2/D1 lies within 1 % of 2, at 5 % more drives fit.
                   Assert.All(DSCinghie.RisultatiCinghia, Sub(r) Assert.InRange(r.RapportoTrasmCalcolato, 1.98, 2.02))
                   Dim entroUno = DSCinghie.RisultatiCinghia.Count
                   ' Widening the tolerance from 1 % to 5 % must admit more drives. The tolerance
                   ' is then set back to 1 % and recalculated, so the checks below see the narrow
                   ' set.
                   Scrive(cinghie.TxtPercRappTrasm, "5")
                   cinghie.CmdCalcola.PerformClick()
                   Assert.True(DSCinghie.RisultatiCinghia.Count > entroUno)
                   Scrive(cinghie.TxtPercRappTrasm, "1")
                   cinghie.CmdCalcola.PerformClick()

                   ' The grouped grid: a row per section, then "Tutte"; at 850 mm D has one drive.
                   Scrive(cinghie.TxtInterasse, "850")
                   Dim gruppi = DSCinghie.RisultatoRaggruppato.Rows.Cast(Of DataRow)().ToList()
                   Assert.Equal("Tutte", gruppi.Last()("NomeSezione"))
                   Assert.Equal(DSCinghie.RisultatiCinghia.Count, CInt(gruppi.Last()("Numero")))
                   ' The Tutte row's count must equal both the total number of results and the sum
                   ' of the rows for each section.
                   Assert.Equal(CInt(gruppi.Last()("Numero")), gruppi.Take(gruppi.Count - 1).Sum(Function(g) CInt(g("Numero"))))
                   Scrive(cinghie.TxtInterasse, "900")
                   gruppi = DSCinghie.RisultatoRaggruppato.Rows.Cast(Of DataRow)().ToList()
                   Dim primo = gruppi.First()
                   ' Moving the current cell away and back makes row 0 a fresh selection, which
                   ' filters the results view to the first group's section.
                   cinghie.GrdRisultatoRaggruppato.CurrentCell = cinghie.GrdRisultatoRaggruppato(0, 0)
                   cinghie.GrdRisultatoRaggruppato.CurrentCell = cinghie.GrdRisultatoRaggruppato(0, gruppi.Count - 1)
                   cinghie.GrdRisultatoRaggruppato.CurrentCell = cinghie.GrdRisultatoRaggruppato(0, 0)
                   Attendi()
                   Assert.Equal(CInt(primo("Numero")), cinghie.DVRisultatiCinghie.Count)
                   Assert.All(cinghie.DVRisultatiCinghie.Cast(Of DataRowView)(), Sub(v) Assert.Equal(primo("NomeSezione"), v("NomeTipoSezione")))
                   Dim scelta = CType(cinghie.GrdRisultati.CurrentRow.DataBoundItem, DataRowView)
                   ' The detail labels follow the grid's current row through the shared view, so
                   ' they must show the selected row's values, with D1 in N0 format.
                   Assert.Equal(CStr(scelta("NomeTipoSezione")), cinghie.EtiTipoCinghia.Text)
                   Assert.Equal(CStr(scelta("CodiceCinghia")), cinghie.EtiCodiceCinghia.Text)
                   Assert.Equal(CInt(scelta("Diametro1")).ToString("N0"), cinghie.EtiDiamMotrice.Text)
                   ' The filter is cleared so the remaining checks and later tests see every
                   ' result.
                   cinghie.DVRisultatiCinghie.RowFilter = Nothing

                   Forms.FRmInizio.OpzStrette.Checked = True
                   Try
                       cinghie.CmdCalcola.PerformClick()
                       Assert.NotEmpty(DSCinghie.RisultatiCinghia)
                       ' Narrow-family section codes begin with TS, and classic ones with TRA.
                       Assert.All(Sezioni(), Sub(s) Assert.StartsWith("TS", s))
                   Finally
                       ' The classic family is restored even if an assertion fails, so later tests
                       ' start from it.
                       Forms.FRmInizio.OpzClassiche.Checked = True
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub LeCaselleRicavanoIlTerzoValoreEIDatiMancantiFermanoIlCalcolo()
        ApreFinestre()
        Esegui(Sub()
                   Dim cinghie = Forms.FrmCalcolaCinghie
                   cinghie.CmdProva.PerformClick()
                   Scrive(cinghie.TxtGiriDM, "1450")
                   ' With a ratio of 2 from the sample, 1450 rpm on the driving pulley gives
                   ' 1450/2 = 725 on the driven one.
                   Assert.Equal("725", cinghie.TxtGiriDC.Text)
                   Assert.NotEmpty(DSCinghie.RisultatiCinghia)

                   cinghie.Ck_n1_n2.Checked = True
                   Scrive(cinghie.TxtGiriDM, "1200")
                   Scrive(cinghie.TxtGiriDC, "400")
                   ' In the n1/n2 mode the ratio is derived from the speeds: 1200/400 = 3.
                   Assert.Equal("3", cinghie.TxtRapportoTrasm.Text)

                   cinghie.Ck_n2_i.Checked = True
                   Scrive(cinghie.TxtRapportoTrasm, "2")
                   Scrive(cinghie.TxtGiriDC, "600")
                   ' In the n2/i mode the driving speed is derived: 600·2 = 1200.
                   Assert.Equal("1200", cinghie.TxtGiriDM.Text)
                   Assert.NotEmpty(DSCinghie.RisultatiCinghia)

                   Scrive(cinghie.TxtInterasse, "0")
                   ' A zero centre distance or a zero ratio empties the results and reports on the
                   ' status bar that no calculation was made.
                   Assert.Empty(DSCinghie.RisultatiCinghia)
                   Assert.Equal("Calcoli non effettuati", Forms.FRmInizio.BarraStato.Panels(0).Text)
                   Scrive(cinghie.TxtInterasse, "900")
                   Assert.NotEmpty(DSCinghie.RisultatiCinghia)
                   Scrive(cinghie.TxtRapportoTrasm, "0")
                   Assert.Empty(DSCinghie.RisultatiCinghia)
                   Assert.Equal("Calcoli non effettuati", Forms.FRmInizio.BarraStato.Panels(0).Text)

                   ' A lone sign or a letter reads as 0.
                   Scrive(cinghie.TxtPotenza, "-")
                   Assert.Equal("0", cinghie.EtiPotenzaCorretta.Text)
                   Scrive(cinghie.TxtInterasse, "x")
                   Assert.Equal("0", cinghie.EtiInterasseMassimo.Text)

                   ' Ck_n1_i and the sample data are restored so that later tests in this window
                   ' start from them.
                   cinghie.Ck_n1_i.Checked = True
                   cinghie.CmdProva.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub SalvaScriveCinghieXmlNellaCartellaScelta()
        ApreFinestre()
        Dim cartella = IO.Path.Combine(CartellaDati, "salvataggi")
        IO.Directory.CreateDirectory(cartella)
        Esegui(Sub()
                   Forms.FrmCalcolaCinghie.CmdProva.PerformClick()
                   ' Archives are saved to this folder, and the save dialog is confirmed with its
                   ' OK button.
                   CartellaArchivi = cartella
                   Dialoghi(Sub() Forms.FrmCalcolaCinghie.CmdSalva.PerformClick(),
                            Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick())
               End Sub)
        Dim letto As New DataSet()
        letto.ReadXml(IO.Path.Combine(cartella, "Cinghie.xml"))
        ' The written file must hold as many result rows as the dataset.
        Assert.Equal(DSCinghie.RisultatiCinghia.Count, letto.Tables("RisultatiCinghia").Rows.Count)
    End Sub

    <Fact>
    Public Sub CoefficientiDellaFamigliaScelta()
        ApreFinestre()
        Dim righe As New List(Of String)
        ApreDaCinghie("MnuCoefficienti",
                      Sub(f)
                          For Each r As DataGridViewRow In Trova(Of DataGridView)(f, "GrdCoefficienti8980").Rows
                              righe.Add(CStr(r.Cells("NomeSezione").Value))
                          Next
                      End Sub)
        ' With the classic family selected, the coefficient grid lists only its six sections, in
        ' this order.
        Assert.Equal({"Z", "A", "B", "C", "D", "E"}, righe)
    End Sub
End Class
