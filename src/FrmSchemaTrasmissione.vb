''' <summary>
''' Closes this form when CmdChiude is clicked; it holds no other logic.
''' </summary>
Public Class FrmSchemaTrasmissione

    Private Sub CmdChiude_Click(sender As Object, e As EventArgs) Handles CmdChiude.Click
        Me.Close()
    End Sub

End Class
