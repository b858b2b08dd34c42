''' <summary>
''' Shows the CoefficientiCUNI8980 rows whose CodiceTipoCinghia matches FRmInizio.FiltroTipoCinghia
''' in a grid bound to the table's default view, and closes on request.
''' </summary>
Public Class FrmArchiviCoefficienti

    Private Sub FrmArchiviCoefficienti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The filter is set on the table's shared DefaultView, so it stays on for other code using
        ' that view; wildcards in the value match by LIKE.
        DSCinghie.CoefficientiCUNI8980.DefaultView.RowFilter = "CodiceTipoCinghia like '" & FRmInizio.FiltroTipoCinghia & "'"

        GrdCoefficienti8980.AutoGenerateColumns = False    'INIBISCE LA FUNZIONE DI GENERAZIONE AUTOMATICA
        GrdCoefficienti8980.DataSource = DSCinghie.CoefficientiCUNI8980.DefaultView


    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
