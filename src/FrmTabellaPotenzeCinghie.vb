''' <summary>
''' Builds belt power tables for a chosen section. Each table has one row per rotational speed: a
''' base table with one column per pulley diameter, and an additional table with ten fixed ratio
''' columns. GrdPotenze shows one of them, as the option buttons choose. The speed range and the
''' largest diameter come from the section's measured PotenzaBase rows. A second tab edits those
''' measured rows, computes coefficients from four of them, appends the coefficients and refills the
''' same base table as a check. Saving sends PotenzaBase changes through an OleDb adapter, and under
''' Mono grid events take over new-row editing.
''' </summary>
Public Class FrmTabellaPotenzeCinghie
    Dim DiametroMInimo As Integer = 0
    Dim DiametroMassimo As Integer = 0
    Dim VelocitaMassima As Single = 30
    ''' <summary>
    ''' Both are Nothing until CreaTabellePotenza first runs, and each later selection replaces them
    ''' with new tables.
    ''' </summary>
    Dim TabellaPotenzaBase, TabellaPotenzaAddizionale As DataTable
    ''' <summary>
    ''' Filtered on the displayed belt type each time CmbTipoCinghia changes.
    ''' </summary>
    Dim DVDiametriPulegge As New DataView
    ''' <summary>
    ''' Shows the measured PotenzaBase rows in GrdPotenzaBase, filtered to the CmbTipoSezione
    ''' section. Its Count decides which rows CmdCalcolaCoefficienti_Click accepts.
    ''' </summary>
    Dim DVPotenzaBase As New DataView

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, _
                ByVal e As System.EventArgs)  Handles CmdChiudi.Click
        Me.Close()
    End Sub

    Private Sub FrmTabellaPotenzeCinghie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception that escapes InizializzaBinding's own Try blocks is dropped here, so the
        ' form still opens and takes focus.
        Try
            InizializzaBinding()
        Catch ex As Exception
        End Try

        CmbTipoCinghia.Focus()
    End Sub

    Private Sub InizializzaBinding()


        DVDiametriPulegge.Table = DSCinghie.Tables("DiametriPulegge")
        DVPotenzaBase.Table = DSCinghie.Tables("PotenzaBase")

        GrdPotenze.AutoGenerateColumns = True
        GrdPotenzaControlla.AutoGenerateColumns = True
        GrdPotenzaBase.DataSource = DVPotenzaBase
        ' TabellaPotenzaBase is still Nothing here; CmdCalcolaCoefficienti_Click binds this grid
        ' again after building the table.
        GrdPotenzaControlla.DataSource = TabellaPotenzaBase


        GrdCoefficienti.DataSource = DSCinghie.Tables("CoefficientiCinghie")

        GrdTipoCinghia.DataSource = DSCinghie.Tables("TipoSezione")
        GrdCoefficienti8980.DataSource = DSCinghie.CoefficientiCUNI8980

        Try
            Dim DV As New DataView(DSCinghie.Tables("TipoSezione"))
            ' The pattern from FrmInizio restricts which sections the first tab offers.
            DV.RowFilter = "CodiceTipoCinghia like '" & FrmInizio.FiltroTipoCinghia & "'"

            ' Value and display members are set before DataSource. When the combo picks its first
            ' item and raises SelectedIndexChanged, SelectedValue already returns the section
            ' code.
            CmbTipoCinghia.ValueMember = "codicetiposezione"
            CmbTipoCinghia.DisplayMember = "nometiposezione"
            CmbTipoCinghia.DataSource = DV

        Catch ex As Exception
            MostraErrore(ex, "")
        End Try

        Try
            CmbTipoSezione.ValueMember = "codicetiposezione"
            CmbTipoSezione.DisplayMember = "nometiposezione"
            ' The second tab lists every section, unfiltered.
            CmbTipoSezione.DataSource = DSCinghie.Tables("Tiposezione")

        Catch ex As Exception
            MostraErrore(ex, "")
        End Try

        MsgBar("Binding ", 0)


    End Sub

    ''' <summary>
    ''' Runs on a selection change and on the Calcola button. CreaTabellePotenza must run before
    ''' both loaders, because they write into the new tables' columns by position.
    ''' </summary>
    Private Sub CmbTipoCinghia_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles CmbTipoCinghia.SelectedIndexChanged, CdmCalcola.Click
        Dim StringaCodiceSezione As String
        Dim StringaTipoCinghia As String = CmbTipoCinghia.Text

        DVDiametriPulegge.RowFilter = Nothing
        ' This view is filtered on the belt's displayed name. The table columns are instead built
        ' from a Select on the section code.
        DVDiametriPulegge.RowFilter = "TipoCinghia like '" & StringaTipoCinghia & "'"

        ' Diameter columns and power data are both filtered by the section code.
        StringaCodiceSezione = CmbTipoCinghia.SelectedValue

        CreaTabellePotenza(StringaCodiceSezione)
        CaricaDatiPotenzaBase(StringaCodiceSezione)
        CaricaDatiPotenzaAddizionale(StringaCodiceSezione)

        If OpzPotenzaBase.Checked Then
            GrdPotenze.DataSource = TabellaPotenzaBase
        Else
            GrdPotenze.DataSource = TabellaPotenzaAddizionale
        End If


    End Sub

    ''' <summary>
    ''' Replaces both tables for a section. Column 0 holds the speed in both tables. The base table
    ''' then gets one Single column per DiametriPulegge row of the section, named by its diameter,
    ''' in Select order. A repeated diameter makes Columns.Add throw; MostraErrore reports it and
    ''' the remaining columns are not added.
    ''' </summary>
    Private Sub CreaTabellePotenza(ByRef CodiceTipoSezione As String)
        Dim Stringa_Filtro As String

        Try
            ' On the first call both fields are Nothing, so Clear and Dispose throw into these
            ' empty Catch blocks and the build continues.
            TabellaPotenzaBase.Clear()
            TabellaPotenzaAddizionale.Clear()
        Catch

        End Try

        Try
            TabellaPotenzaBase.Dispose()
            TabellaPotenzaAddizionale.Dispose()
        Catch

        End Try
        
        ' CaricaDatiPotenzaBase and CmdCalcolaCoefficienti_Click Select with this same filter. Row
        ' i of their result therefore matches column i + 1 here.
        Stringa_Filtro = "CodiceTipoSezione like '" & CodiceTipoSezione & "'"

        '--------------------------Crea Tabella Base
        TabellaPotenzaBase = New DataTable("PotenzaBaseCinghia")

        Try
            Dim colDiametro As New DataColumn("Diametro")
            ' Int16 holds speeds up to 32767 only.
            colDiametro.DataType = System.Type.GetType("System.Int16")
            colDiametro.Caption = "Diametro"
            TabellaPotenzaBase.Columns.Add(colDiametro)

            Dim RigaDiametri() As DataRow
            Dim RigaD As DataRow
            RigaDiametri = DSCinghie.Tables("DiametriPulegge").Select(Stringa_Filtro)
            For Each RigaD In RigaDiametri
                Dim Diamo_C As String = RigaD("Diametri").ToString
                Dim Nome_Col_C As String = RigaD("Diametri").ToString

                Dim col_C As New DataColumn(Diamo_C)

                col_C.DataType = System.Type.GetType("System.Single")
                col_C.Caption = Nome_Col_C

                TabellaPotenzaBase.Columns.Add(col_C)

            Next

        Catch ex As Exception
            MostraErrore(ex, "Errore in crea Tabella Potenza")
        End Try

        '-----------------------------------Crea Tabella Addizionale
        TabellaPotenzaAddizionale = New DataTable("PotenzaAddizionaleCinghia")

        Try
            Dim colDiametro As New DataColumn("RPM")
            colDiametro.DataType = System.Type.GetType("System.Int16")
            colDiametro.Caption = "RPM"
            TabellaPotenzaAddizionale.Columns.Add(colDiametro)

            Dim I As Integer
            For I = 1 To 10
                Dim Nome_Col As String = I.ToString
                Dim Nome_Caption As String = "R_" & I.ToString.Trim


                Dim col As New DataColumn(Nome_Col)

                col.DataType = System.Type.GetType("System.Single")
                col.Caption = Nome_Caption

                TabellaPotenzaAddizionale.Columns.Add(col)
            Next

        Catch ex As Exception
            MostraErrore(ex, "Errore in crea Tabella Potenza")
        End Try


    End Sub
    ''' <summary>
    ''' Fills one row per speed step with the computed power for each diameter column. Speeds start
    ''' at the smallest measured speed, go to 100, then rise by 100. For example, a range of 50 to
    ''' 1450 gives rows 50, 100, 200 … 1400, and a minimum of 150 gives 150, 250, 350 ….
    ''' </summary>
    Private Sub CaricaDatiPotenzaBase(ByRef CodiceTipoSezione As String)
        Dim RigaDiam() As DataRow
        Dim Riga As DataRow
        Dim CoeficientiCinghia() As Decimal
        Dim FiltroRiga As String = "CodiceTipoSezione like '" & CodiceTipoSezione & "'"

        Dim J, Riga_Diametro, Npulegge As Integer
        Dim Diametro_Pulegge, DMin, DMax, nGIriMIin, nGiriMax As Integer


        Npulegge = DVDiametriPulegge.Count

        ' Slots 0 to 4. CmdCalcolaCoefficienti_Click stores its coefficients in slots 1 to 4.
        ReDim CoeficientiCinghia(4)
        ' If there are no coefficients or no measured rows for the section, the table keeps its
        ' columns but gets no rows.
        If CoefficientiUNI8990(CodiceTipoSezione, CoeficientiCinghia) = False Then Exit Sub
        If TrovaDMassimoMinimo(CodiceTipoSezione, DMax, DMin, nGiriMax, nGIriMIin) = False Then Exit Sub

        Dim Potenza_UNI8980 As Single
        J = nGIriMIin
        Do While J <= nGiriMax
            Riga = TabellaPotenzaBase.NewRow
            Riga(0) = J


            ' Values are placed by position. Cell Riga_Diametro + 1 is the column made for the same
            ' diameter, since this Select has the same filter as the one in CreaTabellePotenza.
            RigaDiam = DSCinghie.Tables("DiametriPulegge").Select(FiltroRiga)

            For Riga_Diametro = 0 To RigaDiam.Length - 1

                Diametro_Pulegge = RigaDiam(Riga_Diametro)("Diametri")
                Potenza_UNI8980 = CalcolaPotenzaBaseUNI8980(CoeficientiCinghia, J, Diametro_Pulegge)

                ' A power of zero or less leaves the cell DBNull, so the grid shows it blank.
                If Potenza_UNI8980 > 0 Then
                    Riga(Riga_Diametro + 1) = Math.Round(Potenza_UNI8980, 2)
                End If

                ' Filling stops at the first diameter at or above the largest measured one. With
                ' columns 63, 71, 80, 90 and DMax 80, the 90 column stays blank.
                If Diametro_Pulegge >= DMax Then
                    Exit For
                End If
            Next

            TabellaPotenzaBase.Rows.Add(Riga)
            ' Keeps the row speeds on multiples of 100 after the first row (see the example
            ' above).
            If J < 100 Then
                J = 100
            Else
                J = J + 100
            End If

        Loop


    End Sub

    ''' <summary>
    ''' Same speed steps as the base table. For each of the ten ratio columns, the power uses that
    ''' column's ratio and one fixed diameter for the section. Any exception stops the fill, keeps
    ''' the rows already added and is reported.
    ''' </summary>
    Private Sub CaricaDatiPotenzaAddizionale(ByRef CodiceTipoSezione As String)

        Try
            Dim FiltroRiga As String = "CodiceTipoSezione like '" & CodiceTipoSezione & "'"

            Dim J, Riga_Diametro, Npulegge As Integer
            Dim Diametro_Pulegge, DMin, DMax, nGIriMIin, nGiriMax As Integer
            Dim Riga As DataRow
            Dim RapportoStato As Single
            Dim Potenza_UNI8980 As Single
            Dim CoeficientiCinghia() As Decimal

            Npulegge = DVDiametriPulegge.Count

            ReDim CoeficientiCinghia(4)
            If CoefficientiUNI8990(CodiceTipoSezione, CoeficientiCinghia) = False Then Exit Sub
            If TrovaDMassimoMinimo(CodiceTipoSezione, DMax, DMin, nGiriMax, nGIriMIin) = False Then Exit Sub
            J = nGIriMIin
            Do While J <= nGiriMax

                Riga = TabellaPotenzaAddizionale.NewRow
                Riga(0) = J
                '--------------Calcola Potenza Addizionale 
                For Riga_Diametro = 1 To 10
                    ' The loop index is both the ratio selector and the target column.
                    RapportoStato = ScegliRapporto(Riga_Diametro)
                    ' The section code is matched against single letters, so any other code gives
                    ' 100.
                    Diametro_Pulegge = ScegliDiametro(CodiceTipoSezione)

                    Potenza_UNI8980 = CalcolaPotenzaAddizionaleUNI8980(CoeficientiCinghia, J, Diametro_Pulegge, RapportoStato)
                    If Potenza_UNI8980 > 0 Then
                        Riga(Riga_Diametro) = Math.Round(Potenza_UNI8980, 2)
                    End If

                Next
                TabellaPotenzaAddizionale.Rows.Add(Riga)
                If J < 100 Then
                    J = 100
                Else
                    J = J + 100
                End If
            Loop
        Catch ex As Exception
            MostraErrore(ex, "Carica POtenza addizionale)")
        End Try

    End Sub

    Private Sub OpzPotenzaBase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpzPotenzaBase.CheckedChanged, OpzPotenzaAddizionale.CheckedChanged
        ' Only swaps which existing table is shown; nothing is recomputed.
        If OpzPotenzaBase.Checked Then
            GrdPotenze.DataSource = TabellaPotenzaBase
        Else
            GrdPotenze.DataSource = TabellaPotenzaAddizionale
        End If
    End Sub

    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click
        ' Insert, update and delete commands are regenerated from the adapter on every save.
        CreaComandi(DaPotenzaBase)
        Try
            CnCinghie.Open()
            DaPotenzaBase.Update(DSCinghie, "POtenzaBase")
            DSCinghie.PotenzaBase.AcceptChanges()
        Catch ex As Exception
            ' On failure AcceptChanges is skipped. Finally still closes the connection.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            CnCinghie.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Computes coefficients from exactly four measured rows of the CmbTipoSezione section. If the
    ''' view shows exactly four rows, all of them are used. If it shows more, exactly four must have
    ''' CK ticked: six rows with four ticked proceeds, while three ticked shows the message.
    ''' </summary>
    Private Sub CmdCalcolaCoefficienti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcolaCoefficienti.Click
        Dim StringaCodiceSezione As String = CmbTipoSezione.SelectedValue
        Dim RigheSelezionate() As DataRow

        If DVPotenzaBase.Count = 4 Then
            RigheSelezionate = DSCinghie.Tables("PotenzaBase").Select("CodiceTipoSezione like '" & StringaCodiceSezione & "'")
        ElseIf DVPotenzaBase.Count < 4 Then
            MsgBox("Bisogna inserire almeno 4 serie di dati ", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        ElseIf DVPotenzaBase.Count > 4 Then
            Dim StringaFiltro As String = "CodiceTipoSezione like '" & StringaCodiceSezione & "'and CK = TRUE"
            RigheSelezionate = DSCinghie.Tables("PotenzaBase").Select(StringaFiltro)
            If RigheSelezionate.Length <> 4 Then
                MsgBox("Bisogna scegliere 4 serie di dati ", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If
        End If

        Dim CoeficientiCinghia(4) As Decimal
        ' When the calculation fails, nothing is added and the check table is left as it was.
        If CalcolaCoefficientiUNI8980(RigheSelezionate, CoeficientiCinghia) = False Then Exit Sub
        '--------------------------Aggiunge da coefficenti calcolati
        Dim NewRiga As DataRow

        ' Each successful click appends a new coefficient row, even if the section already has
        ' one.
        NewRiga = DSCinghie.Tables("CoefficientiCinghie").NewRow
        NewRiga("CodiceSezione") = StringaCodiceSezione
        NewRiga("C1") = CoeficientiCinghia(1)
        NewRiga("C2") = CoeficientiCinghia(2)
        NewRiga("C3") = CoeficientiCinghia(3)
        NewRiga("C4") = CoeficientiCinghia(4)

        DSCinghie.Tables("CoefficientiCinghie").Rows.Add(NewRiga)

        '--------------------------Crea la tabella potenze per controllo
        Dim DMin, Npulegge, DMax As Integer
        Dim nGiriMIni, nGiriMax As Integer
        Dim J As Integer
        Dim Riga_Diametro As Integer
        Dim Diametro_Pulegge As Integer
        Dim Potenza_UNI8980 As Single

        Dim RigaDiam() As DataRow
        Dim Riga As DataRow
        Dim FiltroRiga As String

        ' Requires TabellaPotenzaBase to exist already. Its diameter columns are the ones built
        ' for the section chosen on the first tab, so they are built again for another section.
        If StringaCodiceSezione <> CmbTipoCinghia.SelectedValue Then CreaTabellePotenza(StringaCodiceSezione) Else TabellaPotenzaBase.Clear()
        ' TabellaPotenzaBase is shared with the first tab, so GrdPotenze also shows these check
        ' values while the base option is chosen.
        GrdPotenzaControlla.DataSource = TabellaPotenzaBase

        FiltroRiga = "CodiceTipoSezione like '" & StringaCodiceSezione & "'"
        StringaCodiceSezione = CmbTipoSezione.SelectedValue

        ' The test below stops at the largest measured diameter, as CaricaDatiPotenzaBase does.
        If TrovaDMassimoMinimo(StringaCodiceSezione, DMax, DMin, nGiriMax, nGiriMIni) = False Then Exit Sub

        Npulegge = DVDiametriPulegge.Count

        J = nGiriMIni
        ' Same speed steps, diameter columns and stop rule as CaricaDatiPotenzaBase, but using the
        ' coefficients just computed. The check grid can then be compared with the measured rows.
        Do While J <= nGiriMax
            Riga = TabellaPotenzaBase.NewRow
            Riga(0) = J


            RigaDiam = DSCinghie.Tables("DiametriPulegge").Select(FiltroRiga)

            For Riga_Diametro = 0 To RigaDiam.Length - 1

                Diametro_Pulegge = RigaDiam(Riga_Diametro)("Diametri")

                Potenza_UNI8980 = CalcolaPotenzaBaseUNI8980(CoeficientiCinghia, J, Diametro_Pulegge)


                If Potenza_UNI8980 > 0 Then
                    Riga(Riga_Diametro + 1) = Math.Round(Potenza_UNI8980, 2)
                End If

                If Diametro_Pulegge >= DMax Then
                    Exit For
                End If
            Next

            TabellaPotenzaBase.Rows.Add(Riga)
            If J < 100 Then
                J = 100
            Else
                J = J + 100
            End If

        Loop
    End Sub

    ''' <summary>
    ''' Enter keeps the choice: under Mono its key press in a combo's text clears SelectedIndex.
    ''' </summary>
    Private Sub Combo_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbTipoCinghia.KeyDown, CmbTipoSezione.KeyDown
        If e.KeyCode = Keys.Enter Then e.SuppressKeyPress = True
    End Sub

    Private Sub CmbTipoSezione_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbTipoSezione.SelectedIndexChanged
        Dim S As String = CmbTipoSezione.SelectedValue

        ' The filter fixes which rows GrdPotenzaBase shows and which rows the coefficient
        ' calculation can count.
        DVPotenzaBase.RowFilter = Nothing
        DVPotenzaBase.RowFilter = "CodicetipoSezione like '" & S & "'"
    End Sub

    Private Sub GrdPotenzaBase_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles GrdPotenzaBase.DefaultValuesNeeded
        Try
            Dim S As String = CmbTipoSezione.SelectedValue
            With e.Row
                ' New rows take the chosen section's code, so they stay visible under the view's
                ' filter.
                .Cells("CodiceTipoSezione").Value = S
            End With
        Catch ex As Exception

            MostraErrore(ex, "Aggiunge nuovo Dato")
        End Try
    End Sub

    ''' <summary>
    ''' Mono's own new-row editing throws out of its DataGridView, so there a click on the new-row
    ''' line adds the row to the grid's list with the chosen section, as DefaultValuesNeeded does,
    ''' and a click on another row commits it, or cancels it while its key is incomplete. The
    ''' new-row line comes back afterwards, with the list refreshed: at once, Mono throws again.
    ''' The Up, Down and Enter keys, in the grid or in the cell being edited, act as the click.
    ''' </summary>
    Private Sub GrdPotenzaBase_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GrdPotenzaBase.MouseDown
        ' HitTest returns -1 over empty grid area, and ScegliRiga ignores that.
        ScegliRiga(GrdPotenzaBase.HitTest(e.X, e.Y).RowIndex)
    End Sub

    Private Sub GrdPotenzaBase_PreviewKeyDown(ByVal sender As Object, ByVal e As PreviewKeyDownEventArgs) Handles GrdPotenzaBase.PreviewKeyDown
        Select Case e.KeyCode
            Case Keys.Down, Keys.Enter
                ' The target is the row the key moves to; at the first or last row the
                ' out-of-range index is ignored.
                ScegliRiga(GrdPotenzaBase.CurrentCellAddress.Y + 1)
            Case Keys.Up
                ScegliRiga(GrdPotenzaBase.CurrentCellAddress.Y - 1)
        End Select
    End Sub

    Private Sub GrdPotenzaBase_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles GrdPotenzaBase.EditingControlShowing
        ' Removing before adding keeps only one subscription if the same editing control is shown
        ' again.
        RemoveHandler e.Control.PreviewKeyDown, AddressOf GrdPotenzaBase_PreviewKeyDown
        AddHandler e.Control.PreviewKeyDown, AddressOf GrdPotenzaBase_PreviewKeyDown
    End Sub

    ''' <summary>
    ''' Acts only under Mono and for a valid row index. AllowUserToAddRows False marks a row added
    ''' by AddNew that is still pending as the view's last item. AllowUserToAddRows True means no
    ''' row is pending.
    ''' </summary>
    Private Sub ScegliRiga(ByVal Riga As Integer)
        If Type.GetType("Mono.Runtime") Is Nothing Or Riga < 0 Or Riga >= GrdPotenzaBase.RowCount Then Exit Sub
        If GrdPotenzaBase.Rows(Riga).IsNewRow Then
            GrdPotenzaBase.AllowUserToAddRows = False
            DVPotenzaBase.AddNew()("CodiceTipoSezione") = CmbTipoSezione.SelectedValue
        ElseIf Not GrdPotenzaBase.AllowUserToAddRows And Riga < GrdPotenzaBase.RowCount - 1 Then
            GrdPotenzaBase.EndEdit()
            ' AddNew places the pending row at the end of the view until it is committed.
            Dim Nuova As DataRowView = DVPotenzaBase(DVPotenzaBase.Count - 1)
            Try
                ' If committing throws, for instance while the key is incomplete, the pending row
                ' is dropped instead.
                Nuova.EndEdit()
            Catch ex As Exception
                Nuova.CancelEdit()
            End Try
            ' BeginInvoke delays restoring the new-row line until the current event has finished.
            BeginInvoke(Sub()
                            GrdPotenzaBase.AllowUserToAddRows = True
                            CType(GrdPotenzaBase.BindingContext(DVPotenzaBase), CurrencyManager).Refresh()
                        End Sub)
        End If
    End Sub

    Private Sub GrdPotenzaBase_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GrdPotenzaBase.DataError
        Dim Result As DialogResult

        Result = MessageBox.Show _
            ("Si è verificato un errore di compatibilità dei dati immessi. Messaggio:" _
             & Environment.NewLine & e.Exception.Message & Environment.NewLine _
             & "E' possibile che dei dati mancanti compromettano il database. Premere S? per modificare opportunamente tali valori, o No per cancellare la riga.", _
             Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

        If Result = DialogResult.Yes Then
            e.Cancel = True                ' don't switch back to the default error handler
            ' sender is typed Object, so these calls are resolved late, at run time.
            ' BeginEdit(True) reopens the cell with its text selected.
            sender.BeginEdit(True)
        Else
            e.ThrowException = False
            e.Cancel = True                ' don't switch back to default error handler
            ' The failed edit is ended, then the row is deleted from the data, which the grid follows.
            ' The new-row placeholder cannot be removed, so only a committed row is deleted. While it
            ' goes, the new-row line is hidden, else Mono's grid starts there a row without its section.
            sender.CancelEdit()
            If Not sender.CurrentRow.IsNewRow Then
                Dim NuovaRiga As Boolean = sender.AllowUserToAddRows
                sender.AllowUserToAddRows = False
                sender.CurrentRow.DataBoundItem.Delete()
                sender.AllowUserToAddRows = NuovaRiga
            End If

        End If
    End Sub

    ''' <summary>
    ''' Maps ratio column 1 to 10 to its speed ratio. Any other index falls through and returns 0.
    ''' </summary>
    Private Function ScegliRapporto(ByVal I As Integer) As Single
        Select Case I
            Case 1
                Return 1.005
            Case 2
                Return 1.025
            Case 3
                Return 1.05
            Case 4
                Return 1.075
            Case 5
                Return 1.105
            Case 6
                Return 1.145
            Case 7
                Return 1.195
            Case 8
                Return 1.275
            Case 9
                Return 1.415
            Case 10
                Return 1.51
        End Select
    End Function
    ''' <summary>
    ''' Gives the fixed pulley diameter that the additional power table uses for a section code.
    ''' </summary>
    Private Function ScegliDiametro(ByVal TipoCinghia As String) As Integer
        Select Case TipoCinghia
            Case "Z"
                Return 300
            Case "A"
                Return 100
            Case "B"
                Return 100
            Case "C"
                Return 100
            Case "D"
                Return 100
            Case "E"
                Return 200
            Case Else
                Return 100
        End Select
    End Function
    ''' <summary>
    ''' Filters the measured rows of the section and sorts them twice to read the extremes. Diameter
    ''' and speed limits are taken independently: rows (100, 700), (140, 200) and (180, 1450) give
    ''' Dmin 100, Dmax 180, nmin 200, nmax 1450. With no rows it returns False and leaves the ByRef
    ''' values as they were.
    ''' </summary>
    Private Function TrovaDMassimoMinimo(ByVal CodiceSezione As String, ByRef Dmax As Integer,
                    ByRef Dmin As Integer, ByRef nmax As Integer, ByRef nmin As Integer) As Boolean
        Dim DV As New DataView(DSCinghie.PotenzaBase)
        Dim N As Integer
        DV.RowFilter = "CodiceTipoSezione like '" & CodiceSezione & "'"
        If DV.Count = 0 Then Return False
        N = DV.Count
        DV.Sort = "Diametro ASC"
        Dmin = DV.Item(0)("Diametro")
        Dmax = DV.Item(N - 1)("Diametro")

        DV.Sort = "NumeroGiri ASC"
        nmin = DV.Item(0)("NumeroGiri")
        nmax = DV.Item(N - 1)("NumeroGiri")

        Return True

    End Function
    ''' <summary>
    ''' OleDbCommandBuilder derives the three commands from the adapter's SelectCommand and assigns
    ''' them to the adapter for Update.
    ''' </summary>
    Private Sub CreaComandi(ByVal da As OleDb.OleDbDataAdapter)
        Dim cbCinghie As New OleDb.OleDbCommandBuilder(da)
        da.UpdateCommand = cbCinghie.GetUpdateCommand
        da.DeleteCommand = cbCinghie.GetDeleteCommand
        da.InsertCommand = cbCinghie.GetInsertCommand
    End Sub


End Class
