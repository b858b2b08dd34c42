Public Class FRmInizio
    'Oggetti di tipo filtro per la maschera di calcolo delle cinghie
    Friend FiltroTipoCinghia As String = "TRAP"
    Friend FiltroNomeCinghia As String = "Trapezoidali classiche"
    Friend FiltroTipoCinghiaStretta As String = "S"

    Private Sub FRmInizio_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Imposto la maschera di calcolo delle cinghie in primo piano
        FrmCalcolaCinghie.MdiParent = Me

        'Elicminazione del colore di ogni singolo Mdi Contenuto sul Form Principale
        For Each C1 As Control In Me.Controls
            ' Only the MdiClient passes this cast; every other control throws and the empty Catch
            ' skips it, so only the child area takes the form's colour.
            Try
                Dim Ctr As MdiClient
                Ctr = C1
                Ctr.BackColor = Me.BackColor
            Catch ex As Exception
            End Try
        Next
        'Carico il form per la scelta e il caclolo delle cinghie
        FrmCalcolaCinghie.Show()
    End Sub


    ''' <summary>
    ''' End stops the process at once; no form gets FormClosing or FormClosed events.
    ''' </summary>
    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        'Chiudi tutti i form e applicazione
        End
    End Sub

    Private Sub CmdCinghie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCinghie.Click
        'Carico il form dei calcoli delle cinghie
        FrmCalcolaCinghie.Show()
    End Sub

    

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim A As Decimal(,)
        Dim B As Decimal()
        Dim Incognite As Decimal()
        Dim Tol As Double = 0.0001
        ReDim A(0 To 3, 0 To 3)
        ReDim B(0 To 3)
        ReDim Incognite(0 To 3)
        'Valori di una matrice 

        'PRIMO SISTEMA 
        A(1, 1) = 4
        A(1, 2) = -3
        A(1, 3) = 2
        B(1) = 28

        A(2, 1) = 3
        A(2, 2) = 2
        A(2, 3) = -5
        B(2) = 16

        A(3, 1) = 2
        A(3, 2) = 1
        A(3, 3) = -3
        B(3) = 10

        VbCalcoliMatriciali.CalcolaSistema(Tol, A, B, Incognite, 0)

    End Sub

    Private Sub CmdAggiorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAggiorna.Click

    End Sub

    Private Sub OpzClassiche_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpzClassiche.CheckedChanged, OpzStrette.CheckedChanged
        ' Both buttons raise this event when one is unchecked and the other checked; testing
        ' Checked lets only the newly chosen one set the filter.
        If sender.name = OpzClassiche.Name And OpzClassiche.Checked Then
            FiltroTipoCinghia = "TRAP"
            FiltroNomeCinghia = "Trapezoidali classiche"
            PnlStrette.Visible = False
        ElseIf sender.name = OpzStrette.Name And OpzStrette.Checked Then
            FiltroTipoCinghia = "TRAS"
            FiltroNomeCinghia = "Trapezoidali strette"
            PnlStrette.Visible = True
        End If
        FrmCalcolaCinghie.EtiNomeTipoCinghia.Text = FiltroNomeCinghia
    End Sub

    Private Sub OpzTipoStretteSP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpzTipoStretteSP.CheckedChanged, OpzTipoStretteV.CheckedChanged
        ' Same as above: the unchecked button's event changes nothing.
        If sender.name = OpzTipoStretteSP.Name And OpzTipoStretteSP.Checked Then
            FiltroTipoCinghiaStretta = "S"
        ElseIf sender.name = OpzTipoStretteV.Name And OpzTipoStretteV.Checked Then
            FiltroTipoCinghiaStretta = "V"
        End If
    End Sub
End Class
