''' <summary>Jobs 6 to 9: the archive windows of the belt window's Archivi menu.</summary>
Public Class ArchiviTest

    ''' <summary>Types into a cell and leaves it, as a user does.</summary>
    Private Shared Sub Digita(griglia As DataGridView, colonna As String, riga As Integer, testo As String)
        griglia.CurrentCell = griglia(colonna, riga)
        griglia.BeginEdit(True)
        griglia.EditingControl.Text = testo
        griglia.CurrentCell = griglia(0, riga)
        Attendi()
    End Sub

    ''' <summary>Presses and releases the mouse on a row's Numero Giri cell, as a user's click does.</summary>
    Private Shared Sub Clic(griglia As DataGridView, riga As Integer)
        Dim cella = griglia.GetCellDisplayRectangle(2, riga, False)
        Dim tasto As New MouseEventArgs(MouseButtons.Left, 1, cella.X + 5, cella.Y + 5, 0)
        For Each evento In {"OnMouseDown", "OnMouseUp"}
            griglia.GetType().GetMethod(evento, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(griglia, {tasto})
        Next
        Attendi()
    End Sub

    ''' <summary>The table as the next start reads it, through the program's own adapter.</summary>
    Private Shared Function Riletta(adattatore As Object, tabella As String) As DataTable
        Dim letto As New DataSetCinghie()
        Esegui(Sub() adattatore.Fill(letto, tabella))
        Return letto.Tables(tabella)
    End Function

    ''' <summary>Dark pixels in the leftmost column of the drawing that has any.</summary>
    Private Shared Function LatoSinistro(disegno As Bitmap) As Integer
        For x = 0 To disegno.Width - 1
            Dim scuri = Enumerable.Range(0, disegno.Height).Count(Function(y) disegno.GetPixel(x, y).A > 0 AndAlso disegno.GetPixel(x, y).GetBrightness() < 0.5)
            If scuri > 0 Then Return scuri
        Next
        Return 0
    End Function

    <Fact>
    Public Sub SezioniMostranoDatiAreaEDisegno()
        ApreFinestre()
        Dim visti As New Dictionary(Of String, String)
        Dim lati As New Dictionary(Of String, Integer)
        For Each strette In {False, True}
            Esegui(Sub() If strette Then Forms.FRmInizio.OpzStrette.Checked = True Else Forms.FRmInizio.OpzClassiche.Checked = True)
            ApreDaCinghie("Mnusezioni",
                 Sub(f)
                     Dim scelta = Trova(Of ComboBox)(f, "CmbTipoCinghia")
                     For i = 0 To scelta.Items.Count - 1
                         scelta.SelectedIndex = i
                         Dim codice = CStr(scelta.SelectedValue)
                         Assert.Equal(AreaCinghia(codice).ToString("N2"), Trova(Of Label)(f, "EtiArea").Text)
                         visti(codice) = Trova(Of Label)(f, "EtiAltezza").Text
                         lati(codice) = LatoSinistro(CType(Trova(Of Label)(f, "EtiGraficoSezione").Image, Bitmap))
                     Next
                 End Sub)
        Next
        Esegui(Sub() Forms.FRmInizio.OpzClassiche.Checked = True)
        Assert.Equal(13, visti.Count)
        Assert.Equal("8", visti("TRAA"))
        ' The trapezoid's sides slope, while the V profile has straight sides at its widest part.
        Assert.InRange(lati("TRAB"), 1, 8)
        Assert.InRange(lati("TS5V"), 9, 200)
    End Sub

    <Fact>
    Public Sub LunghezzeSiAggiungonoModificanoECancellanoNellArchivio()
        ApreFinestre()
        Dim domande = ApreDaCinghie("MnuLunghezze",
             Sub(f)
                 Dim griglia = Trova(Of DataGridView)(f, "GrdLunghezze")
                 Trova(Of ComboBox)(f, "CmbTipoCinghia").SelectedValue = "TRAA"
                 Attendi()
                 Assert.Equal(101, griglia.Rows.Cast(Of DataGridViewRow).Count(Function(r) r.DataBoundItem IsNot Nothing))
                 Assert.All(griglia.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.DataBoundItem IsNot Nothing), Sub(r) Assert.Equal("TRAA", r.Cells("CodiceTipoSezione").Value))

                 ' Edit the first pitch length: the inner length follows, A's offset being -33.
                 Digita(griglia, "LunghezzaPrim", 0, "545")
                 Assert.Equal(512, CInt(griglia("LunghezzaIntEst", 0).Value))
                 ' The last length of A goes.
                 griglia.CurrentCell = griglia(0, griglia.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(If(r.Cells("LunghezzaPrim").Value, 0)) = 3081).Index)
                 Trova(Of BindingNavigator)(f, "BdnLunghezzeCinghie").DeleteItem.PerformClick()
                 ' A new row from the navigator takes the section, and is saved while still on its row.
                 Trova(Of BindingNavigator)(f, "BdnLunghezzeCinghie").AddNewItem.PerformClick()
                 Attendi()
                 Dim nuova = griglia.Rows.Cast(Of DataGridViewRow).Last(Function(r) r.DataBoundItem IsNot Nothing).Index
                 Assert.Equal(nuova, griglia.CurrentRow.Index)
                 Assert.Equal("A", griglia("NomeTipoSezione", nuova).Value)
                 Digita(griglia, "LunghezzaPrim", nuova, "3001")
                 Assert.Equal(2968, CInt(griglia("LunghezzaIntEst", nuova).Value))
                 Trova(Of Button)(f, "CmdSalva").PerformClick()
                 Attendi()

                 ' A value of the wrong type asks what to do with it; Yes goes back to editing it.
                 Digita(griglia, "LunghezzaPrim", 1, "abc")
                 Assert.True(griglia.IsCurrentCellInEditMode)
                 griglia.CancelEdit()
             End Sub, {"Yes"})
        Esegui(Sub() DSCinghie.LunghezzeCinghie.RejectChanges())
        Assert.Contains("Si è verificato un errore di compatibilità dei dati immessi", Assert.Single(domande))
        Dim salvate = Riletta(DaLunghezzeCinghie, "LunghezzeCinghie")
        Assert.Equal(512, CInt(salvate.Select("CodiceTipoSezione = 'TRAA' AND LunghezzaPrim = 545")(0)("LunghezzaIntEst")))
        Assert.Equal("A", salvate.Select("CodiceTipoSezione = 'TRAA' AND LunghezzaPrim = 3001")(0)("NomeTipoSezione"))
        Assert.Empty(salvate.Select("CodiceTipoSezione = 'TRAA' AND LunghezzaPrim = 3081"))
        Assert.Empty(salvate.Select("CodiceTipoSezione = 'TRAA' AND LunghezzaPrim = 541"))
    End Sub

    <Fact>
    Public Sub DiametriFiltratiAggiuntiESalvati()
        ApreFinestre()
        ' Nothing left unsaved by the other windows.
        Esegui(Sub() DSCinghie.AcceptChanges())
        Dim contati As New List(Of Integer)
        Dim messaggi = ApreDaCinghie("MnuDiametri",
             Sub(f)
                 Dim griglia = Trova(Of DataGridView)(f, "GrdDiametri")
                 Trova(Of ComboBox)(f, "CmbTipoCinghia").SelectedValue = "TRAB"
                 For Each opzione In {"OpzRaccomandati1", "OpzRaccomandati2", "OpzRaccomandatiTutti"}
                     Trova(Of RadioButton)(f, opzione).Checked = True
                     Attendi()
                     contati.Add(griglia.Rows.Cast(Of DataGridViewRow).Count(Function(r) r.DataBoundItem IsNot Nothing))
                 Next
                 Trova(Of Button)(f, "CmdSalva").PerformClick()

                 Trova(Of BindingNavigator)(f, "BdnDiametri").AddNewItem.PerformClick()
                 Attendi()
                 Dim nuova = griglia.Rows.Cast(Of DataGridViewRow).Last(Function(r) r.DataBoundItem IsNot Nothing).Index
                 Assert.Equal(nuova, griglia.CurrentRow.Index)
                 Digita(griglia, "Diametro", nuova, "285")
                 Trova(Of Button)(f, "CmdSalva").PerformClick()
             End Sub)
        Assert.Equal({9, 8, 17}, contati)
        Assert.Equal({"Attenzione: Nessun dato da memorizzare"}, messaggi)
        Dim salvata = Riletta(DaDiametriPulegge, "DiametriPulegge").Select("CodiceTipoSezione = 'TRAB' AND Diametri = 285")
        Assert.Equal("B", Assert.Single(salvata)("TipoCinghia"))
        Assert.Equal("2", salvata(0)("Raccomandato"))
    End Sub

    <Fact>
    Public Sub PotenzeCalcolateModificateERicalcolate()
        ApreFinestre()
        Dim coefficienti = DSCinghie.CoefficientiCUNI8980.Select("CodiceSezione = 'TRAB'")(0)
        Dim aggiunti As Integer
        Dim messaggi = ApreDaCinghie("MnuPotenze",
             Sub(f)
                 Trova(Of ComboBox)(f, "CmbTipoCinghia").SelectedValue = "TRAB"
                 Attendi()
                 Dim potenze = Trova(Of DataGridView)(f, "GrdPotenze")
                 Dim base = CType(potenze.DataSource, DataTable)
                 ' Rows from 200 rpm in steps of 100, a column per pulley diameter of B.
                 Assert.Equal(200, CInt(base.Rows(0)(0)))
                 Dim attesa = CalcolaPotenzaBaseUNI8980({0D, coefficienti("C1"), coefficienti("C2"), coefficienti("C3"), coefficienti("C4")}, 1200, 160)
                 Assert.Equal(Math.Round(attesa, 2), CSng(base.Select("Diametro = 1200")(0)("160")), 2)
                 Trova(Of RadioButton)(f, "OpzPotenzaAddizionale").Checked = True
                 Assert.Equal(11, CType(potenze.DataSource, DataTable).Columns.Count)
                 Assert.True(CSng(CType(potenze.DataSource, DataTable).Rows(5)("10")) > 0)

                 ' The four rows of B give B's coefficients again, and the check table.
                 Dim schede = Trova(Of TabControl)(f, "TabControl1")
                 schede.SelectedIndex = 1
                 Attendi()
                 Trova(Of ComboBox)(f, "CmbTipoSezione").SelectedValue = "TRAB"
                 Dim calcola = Trova(Of Button)(f, "CmdCalcolaCoefficienti")
                 aggiunti = DSCinghie.CoefficientiCinghie.Count
                 calcola.PerformClick()
                 Dim nuovi = DSCinghie.CoefficientiCinghie(DSCinghie.CoefficientiCinghie.Count - 1)
                 Assert.Equal("TRAB", nuovi("CodiceSezione"))
                 Assert.InRange(CDbl(nuovi("C1")) / CDbl(coefficienti("C1")), 0.999, 1.001)
                 Assert.InRange(CDbl(nuovi("C4")) / CDbl(coefficienti("C4")), 0.999, 1.001)
                 Assert.NotEmpty(CType(Trova(Of DataGridView)(f, "GrdPotenzaControlla").DataSource, DataTable).Rows)
                 aggiunti = DSCinghie.CoefficientiCinghie.Count - aggiunti
                 ' Another section than the first tab's gets its own diameters in the check table.
                 Trova(Of ComboBox)(f, "CmbTipoSezione").SelectedValue = "TRAE"
                 calcola.PerformClick()
                 Assert.Equal("450", CType(Trova(Of DataGridView)(f, "GrdPotenzaControlla").DataSource, DataTable).Columns(1).ColumnName)
                 Trova(Of ComboBox)(f, "CmbTipoSezione").SelectedValue = "TRAB"

                 ' Three rows are too few.
                 Dim righe = DSCinghie.PotenzaBase.Select("CodiceTipoSezione = 'TRAB'")
                 righe(3).Delete()
                 calcola.PerformClick()
                 DSCinghie.PotenzaBase.RejectChanges()

                 ' A fifth series typed into the new-row line takes the section once another row is
                 ' clicked, and the new-row line comes back; one left without its speed is dropped.
                 Dim griglia = Trova(Of DataGridView)(f, "GrdPotenzaBase")
                 For Each giri In {"700", Nothing}
                     Dim nuova = griglia.NewRowIndex
                     Clic(griglia, nuova)
                     If giri IsNot Nothing Then Digita(griglia, "NumeroGiriDataGridViewTextBoxColumn", nuova, giri)
                     Digita(griglia, "DiametroDataGridViewTextBoxColumn", nuova, "200")
                     Digita(griglia, "PotenzaBaseDataGridViewTextBoxColumn", nuova, "3")
                     Clic(griglia, 0)
                     Assert.Equal(6, griglia.RowCount)
                     Assert.True(griglia.Rows(5).IsNewRow)
                 Next
                 Dim quinta = Assert.Single(DSCinghie.PotenzaBase.Select("CodiceTipoSezione = 'TRAB' AND NumeroGiri = 700"))

                 ' Five rows with four ticked are fitted from those four; five ticked are too many.
                 Dim prima = DSCinghie.CoefficientiCinghie.Count
                 calcola.PerformClick()
                 Assert.Equal(prima + 1, DSCinghie.CoefficientiCinghie.Count)
                 quinta("CK") = True
                 calcola.PerformClick()
                 Assert.Equal(prima + 1, DSCinghie.CoefficientiCinghie.Count)
                 quinta("CK") = False

                 ' A base power typed in the grid goes to the archive, and so does the fifth series.
                 Digita(griglia, "PotenzaBaseDataGridViewTextBoxColumn", 0, "2")
                 griglia.CurrentCell = griglia(0, 1)
                 Trova(Of Button)(f, "CmdSalva").PerformClick()
             End Sub)
        Assert.Equal(1, aggiunti)
        Assert.Equal({"Attenzione: Bisogna inserire almeno 4 serie di dati ", "Attenzione: Bisogna scegliere 4 serie di dati "}, messaggi)
        Dim salvate = Riletta(DaPotenzaBase, "PotenzaBase")
        Assert.Single(salvate.Select("CodiceTipoSezione = 'TRAB' AND PotenzaBase = 2"))
        Assert.Single(salvate.Select("CodiceTipoSezione = 'TRAB' AND NumeroGiri = 700 AND Diametro = 200"))
    End Sub

    <Fact>
    Public Sub IlNoAllaDomandaCancellaLaRiga()
        ApreFinestre()
        ' A key cell emptied and left asks what to do: No drops the row. A repeated question gets Yes.
        Dim svuota = Sub(griglia As DataGridView, colonna As String, riga As Integer, altra As Integer)
                         griglia.CurrentCell = griglia(colonna, riga)
                         griglia.BeginEdit(True)
                         griglia.EditingControl.Text = ""
                         Clic(griglia, altra)
                     End Sub
        Dim domande = ApreDaCinghie("MnuLunghezze",
             Sub(f)
                 Dim griglia = Trova(Of DataGridView)(f, "GrdLunghezze")
                 Trova(Of ComboBox)(f, "CmbTipoCinghia").SelectedValue = "TRAZ"
                 Attendi()
                 Dim righe = griglia.RowCount
                 svuota(griglia, "LunghezzaPrim", 1, 3)
                 Assert.Equal(righe - 1, griglia.RowCount)
                 Assert.Equal({533, 584, 609}, Enumerable.Range(0, 3).Select(Function(i) CInt(griglia("LunghezzaPrim", i).Value)))
                 Trova(Of Button)(f, "CmdSalva").PerformClick()
             End Sub, {"No", "Yes"})
        Assert.Empty(Riletta(DaLunghezzeCinghie, "LunghezzeCinghie").Select("CodiceTipoSezione = 'TRAZ' AND LunghezzaPrim = 558"))

        ' A series typed into the new-row line of the power table and committed, so the last row, whose speed is then emptied.
        domande.AddRange(ApreDaCinghie("MnuPotenze",
             Sub(f)
                 Trova(Of TabControl)(f, "TabControl1").SelectedIndex = 1
                 Attendi()
                 Trova(Of ComboBox)(f, "CmbTipoSezione").SelectedValue = "TRAZ"
                 Dim griglia = Trova(Of DataGridView)(f, "GrdPotenzaBase")
                 Dim righe = griglia.RowCount
                 Dim nuova = griglia.NewRowIndex
                 Clic(griglia, nuova)
                 Digita(griglia, "NumeroGiriDataGridViewTextBoxColumn", nuova, "1450")
                 Digita(griglia, "DiametroDataGridViewTextBoxColumn", nuova, "71")
                 Clic(griglia, 1)
                 svuota(griglia, "NumeroGiriDataGridViewTextBoxColumn", nuova, 1)
                 Assert.Equal(righe, griglia.RowCount)
                 Assert.True(griglia.Rows(righe - 1).IsNewRow)
                 Assert.Empty(DSCinghie.PotenzaBase.Select("CodiceTipoSezione = 'TRAZ' AND Diametro = 71"))
                 Clic(griglia, 1)
                 Assert.Equal(1, griglia.CurrentCell.RowIndex)
             End Sub, {"No", "Yes"}))
        Assert.Equal(2, domande.Count)
    End Sub
End Class
