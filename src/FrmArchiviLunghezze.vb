' Keeps the belt lengths of one section type over the shared DSCinghie dataset, shown in a grid
' and saved to the database. Loading binds a combo of the sections allowed by
' FRmInizio.FiltroTipoCinghia and a grid over a DataView of LunghezzeCinghie. Choosing a section
' refilters that view and reads its DiffLPrimitiva into DiffLung. Editing the grid's second column
' then fills LunghezzaIntEst, new rows take the chosen section's code and name, and Save sends the
' changes through DaLunghezzeCinghie.
Imports System.Data.SqlClient
Public Class FrmArchiviLunghezze

    Dim BdsLunghezzeCinghie As New BindingSource
    Dim DVLunghezzeCinghie As New DataView
    ''' <summary>
    ''' Amount added to a typed primitive length; 0 means the section had no usable value, and then
    ''' LunghezzaIntEst is not touched.
    ''' </summary>
    Dim DiffLung As Integer = 0
    Dim SezioneCinghia As String = ""

    Private Sub CmdChiudi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Close()
    End Sub

    Private Sub FrmArchiviLunghezze_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            InizializzaBinding()
            ' Shows the first allowed section; if the filtered list is empty this throws and the
            ' Catch reports it.
            CmbTipoCinghia.SelectedIndex = 0

        Catch ex As Exception
            MostraErrore(ex, "")
        End Try
        CmbTipoCinghia.Focus()
    End Sub

    Sub InizializzaBinding()
        Dim dv As New DataView(DSCinghie.Tables("TipoSezione"))
        ' The filter value is placed inside a LIKE pattern, so wildcards in it match several belt
        ' types.
        dv.RowFilter = "CodiceTipoCinghia like '" & FRmInizio.FiltroTipoCinghia & "'"

        EtiNomeTipoCinghia.Text = FRmInizio.FiltroNomeCinghia

        DVLunghezzeCinghie.Table = DSCinghie.Tables("LunghezzeCinghie")

        Dim BdsLunghezze As BindingSource = BdsLunghezzeCinghie
        BdsLunghezze.DataSource = DVLunghezzeCinghie
        BdnLunghezzeCinghie.BindingSource = BdsLunghezze

        GrdLunghezze.AutoGenerateColumns = False
        GrdLunghezze.DataSource = BdsLunghezze
        AddHandler BdsLunghezze.ListChanged, AddressOf RigaAggiunta

        Try
            CmbTipoCinghia.ValueMember = "codicetiposezione"
            CmbTipoCinghia.DisplayMember = "nometiposezione"
            CmbTipoCinghia.DataSource = dv
        Catch ex As Exception
            MostraErrore(ex, "")
        End Try

        MsgBar("Binding ", 0)
    End Sub

    Private Sub CmdSalva_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSalva.Click
        ' Commits the grid's pending edit into the table first, otherwise HasChanges would miss it
        ' and the save would exit early.
        BdsLunghezzeCinghie.EndEdit()

        If Not DSCinghie.HasChanges Then Exit Sub

        Try

            ' Commands are built right before Update; AcceptChanges then marks the rows unchanged
            ' so the next save sends nothing. On failure the changes stay pending for another try.
            CreaComandi(DaLunghezzeCinghie)
            DaLunghezzeCinghie.Update(DSCinghie, "LunghezzeCinghie")
            DSCinghie.LunghezzeCinghie.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore in salvataggio")
        End Try

    End Sub


    Private Sub GrdLunghezze_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GrdLunghezze.CellValidated
        ' Index 1 is the primitive length. With DiffLung 30 and 1000 typed, LunghezzaIntEst
        ' becomes 1030; text that is not a number fails the conversion and is ignored.
        If sender.CurrentCell.ColumnIndex = 1 Then

            Dim RigaCorrente As Integer = GrdLunghezze.CurrentCell.RowIndex

            Try
                If DiffLung = 0 Then Exit Sub
                ' Mono raises CellValidated before it stores the typed value, so the edited text is read.
                Dim LPrim As Integer = GrdLunghezze.CurrentCell.EditedFormattedValue

                GrdLunghezze.CurrentRow.Cells("LunghezzaIntEst").Value = DiffLung + LPrim
            Catch ex As Exception
            End Try

        End If
    End Sub


    Private Sub GrdLunghezze_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles GrdLunghezze.DataError
        Dim Risposta As DialogResult

        Risposta = MessageBox.Show("Si è verificato un errore di compatibilità dei dati immessi. Messaggio:" & Environment.NewLine & e.Exception.Message & Environment.NewLine & "E' possibile che dei dati mancanti compromettano il database. Premere S? per modificare opportunamente tali valori, o No per cancellare la riga.", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

        If Risposta = DialogResult.Yes Then
            ' Yes keeps the focus on the bad cell and reopens it for editing.
            e.Cancel = True
            GrdLunghezze.BeginEdit(True)
        Else
            ' No drops the row; the new-row placeholder cannot be removed.
            ' The failed edit is ended, then the row is deleted from the data, which the grid follows.
            e.ThrowException = False
            e.Cancel = True
            GrdLunghezze.CancelEdit()
            If Not GrdLunghezze.CurrentRow.IsNewRow Then GrdLunghezze.CurrentRow.DataBoundItem.Delete()
        End If
    End Sub

    ''' <summary>
    ''' Mono never raises DefaultValuesNeeded, so a row added from the navigator takes the same
    ''' defaults once the grid shows it, and becomes the current row, as it does on .NET.
    ''' </summary>
    Private Sub RigaAggiunta(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            GrdLunghezze_DefaultValuesNeeded(GrdLunghezze, New DataGridViewRowEventArgs(GrdLunghezze.Rows(e.NewIndex)))
            ' e.NewIndex is the new row's position in the bound list, which is the grid's row
            ' index as well.
            BdsLunghezzeCinghie.Position = e.NewIndex
        End If
    End Sub

    Private Sub GrdLunghezze_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles GrdLunghezze.DefaultValuesNeeded
        Try
            ' SelectedValue is the section code, since ValueMember is codicetiposezione.
            Dim TipoCinghia As String = CmbTipoCinghia.SelectedValue
            Dim NomeTipo As String = CmbTipoCinghia.Text

            With e.Row
                .Cells("CodiceTipoSezione").Value = TipoCinghia
                .Cells("NomeTipoSezione").Value = NomeTipo
            End With
        Catch ex As Exception
            MostraErrore(ex, "Aggiungenuovo Dato")
        End Try

    End Sub

    ''' <summary>
    ''' Enter keeps the choice: under Mono its key press in a combo's text clears SelectedIndex.
    ''' </summary>
    Private Sub Combo_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbTipoCinghia.KeyDown
        If e.KeyCode = Keys.Enter Then e.SuppressKeyPress = True
    End Sub

    Private Sub CmbTipoCinghia_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbTipoCinghia.SelectedIndexChanged

        Dim TipoCinghia As String = CmbTipoCinghia.SelectedValue

        Try
            ' SelectedItem is a row of the section view; a missing column or a null value throws,
            ' and DiffLung falls back to 0.
            DiffLung = CmbTipoCinghia.SelectedItem("DiffLPrimitiva")

        Catch ex As Exception
            DiffLung = 0
        End Try

        DVLunghezzeCinghie.RowFilter = Nothing

        ' Only the lengths whose section code matches the selected code remain in the grid.
        DVLunghezzeCinghie.RowFilter = "CodiceTipoSezione like '" & TipoCinghia & "'"

    End Sub
End Class
