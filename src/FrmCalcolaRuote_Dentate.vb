''' <summary>
''' Closes this form when the CmdChiude button is clicked.
''' </summary>
Public Class FrmCalcolaRuote_Dentate


    Private Sub CmdChiude_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiude.Click
        Me.Close()
    End Sub
End Class
