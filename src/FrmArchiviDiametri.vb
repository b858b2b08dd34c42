' Shows and edits the pulley diameters for each belt section, kept in the shared dataset
' DSCinghie. On load, a DataView over DiametriPulegge is bound through one BindingSource to the
' grid and navigator. The section combo is then filled from a filtered view of TipoSezione.
' Choosing a section or a recommendation option rebuilds the view's row filter, and new rows take
' their defaults from those same controls. Save commits pending edits and writes the table's
' changes to the database through the adapter.
Imports System.Data.SqlClient

Public Class FrmArchiviDiametri
    Dim BaseMaggiore As Single = 0
    Dim Altezza As Single = 0
    Dim LunghezzaPrimitiva As Single = 0
    Dim LunghezzaRiferimento As Integer = 0
    Dim DiametroMInimo As Integer = 0
    ''' <summary>
    ''' The grid's rows come only from this view, so its RowFilter alone decides which diameters are
    ''' listed.
    ''' </summary>
    Dim DVDiametriPulegge As New DataView
    ''' <summary>
    ''' Grid and navigator share this source, and so share one current row; its ListChanged event
    ''' feeds RigaAggiunta.
    ''' </summary>
    Dim BdsDiametri As New BindingSource

    Dim SezioneCinghia As String = ""

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    Private Sub FrmArchiviDiametri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            InizializzaBinding()
            ' Setting the text selects the section shown as Z, if the list has one, and its
            ' SelectedIndexChanged applies the first diameter filter.
            CmbTipoCinghia.Text = "Z"
        Catch ex As Exception
            MostraErrore(ex, "")
        End Try
        CmbTipoCinghia.Focus()
    End Sub

    Sub InizializzaBinding()
        Dim DVTipoSezione As New DataView(DSCinghie.Tables("TipoSezione"))
        ' LIKE treats the filter value as a pattern, so wildcards in FiltroTipoCinghia can admit
        ' several belt types.
        DVTipoSezione.RowFilter = "CodiceTipoCinghia like '" & FRmInizio.FiltroTipoCinghia & "'"

        BdsDiametri.DataSource = DVDiametriPulegge
        BdnDiametri.BindingSource = BdsDiametri

        GrdDiametri.AutoGenerateColumns = False
        DVDiametriPulegge.Table = DSCinghie.Tables("DiametriPulegge")
        GrdDiametri.DataSource = BdsDiametri
        AddHandler BdsDiametri.ListChanged, AddressOf RigaAggiunta
        Try
            CmbTipoCinghia.ValueMember = "codicetiposezione"
            CmbTipoCinghia.DisplayMember = "nometiposezione"
            ' Set after the view has its table, because binding the combo can raise
            ' SelectedIndexChanged, which filters that view.
            CmbTipoCinghia.DataSource = DVTipoSezione

        Catch ex As Exception
            MostraErrore(ex, "")
        End Try
        MsgBar("Binding ")

    End Sub

    ''' <summary>
    ''' Enter keeps the choice: under Mono its key press in a combo's text clears SelectedIndex.
    ''' </summary>
    Private Sub Combo_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbTipoCinghia.KeyDown
        If e.KeyCode = Keys.Enter Then e.SuppressKeyPress = True
    End Sub

    Private Sub CmbTipoCinghia_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbTipoCinghia.SelectedIndexChanged, OpzRaccomandati1.CheckedChanged, OpzRaccomandati2.CheckedChanged, OpzRaccomandatiTutti.CheckedChanged
        ' This is the shown section name, so choosing Z keeps rows whose TipoCinghia is Z.
        Dim f As String = CmbTipoCinghia.Text
        ' Cleared first, so if no option is checked every row is shown.
        DVDiametriPulegge.RowFilter = Nothing
        If OpzRaccomandati1.Checked = True Then
            DVDiametriPulegge.RowFilter = "TipoCinghia like '" & f & "' and Raccomandato like '1'"
        ElseIf OpzRaccomandati2.Checked = True Then
            DVDiametriPulegge.RowFilter = "TipoCinghia like '" & f & "' and Raccomandato like '2'"
        ElseIf OpzRaccomandatiTutti.Checked = True Then
            DVDiametriPulegge.RowFilter = "TipoCinghia like '" & f & "'"
        End If
    End Sub

    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click
        ' Commits the cell still being edited, which HasChanges would otherwise miss.
        BdsDiametri.EndEdit()
        If DSCinghie.HasChanges = False Then
            MsgBox("Nessun dato da memorizzare", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        Try
            CreaComandi(DaDiametriPulegge)
            CnCinghie.Open()
            ' Writes the inserted, changed and deleted rows of DiametriPulegge, then AcceptChanges
            ' marks them unchanged, so a second Save reports nothing to store.
            DaDiametriPulegge.Update(DSCinghie, "DiametriPulegge")
            DSCinghie.DiametriPulegge.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore in salvataggio")
        Finally
            ' Runs even when the update fails, after the error message.
            CnCinghie.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Mono never raises DefaultValuesNeeded, so a row added from the navigator takes the same
    ''' defaults once the grid shows it, and becomes the current row, as it does on .NET.
    ''' </summary>
    Private Sub RigaAggiunta(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            ' NewIndex is the row's place in the bound list, which is also its index in the grid.
            GrdDiametri_DefaultValuesNeeded(GrdDiametri, New DataGridViewRowEventArgs(GrdDiametri.Rows(e.NewIndex)))
            BdsDiametri.Position = e.NewIndex
        End If
    End Sub

    Private Sub GrdDiametri_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles GrdDiametri.DefaultValuesNeeded
        Dim CodiceTipoSezione As String
        Dim TipoCinghia As String
        Try
            ' SelectedValue yields codicetiposezione and Text yields nometiposezione, the members
            ' set in InizializzaBinding.
            CodiceTipoSezione = CmbTipoCinghia.SelectedValue
            TipoCinghia = CmbTipoCinghia.Text

            With e.Row
                ' New rows take the current section's code and name, and level 1 while only that
                ' level is shown, so they match the active filter and stay visible.
                .Cells("CodiceTipoSezione").Value = CodiceTipoSezione
                .Cells("TipoCinghia").Value = TipoCinghia

                .Cells("Raccomandato").Value = If(OpzRaccomandati1.Checked, 1, 2)
            End With
        Catch ex As Exception
            ' The error is shown, and the row keeps whatever values were already set.
            MostraErrore(ex, "Aggiungenuovo Dato")
        End Try
    End Sub

End Class
