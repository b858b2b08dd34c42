''' <summary>Job 3: the UNI 8980 coefficients fitted from four base-power rows.</summary>
Public Class CoefficientiTest

    ''' <summary>
    ''' Builds four PotenzaBase rows, one per section code given, at four (n, d) points: two speeds
    ''' at d 80, a second diameter at speed 700, and one point in between. Each row's power comes
    ''' from CalcolaPotenzaBaseUNI8980 with the given coefficients, so a correct fit must give those
    ''' coefficients back.
    ''' </summary>
    Private Shared Function Righe(codici As String(), coefficienti As Decimal()) As DataRow()
        Dim tabella = New DataSetCinghie().PotenzaBase
        Dim punti = {(700, 80), (2800, 80), (700, 150), (1450, 112)}
        For i = 0 To 3
            Dim n As Single = punti(i).Item1, d As Single = punti(i).Item2
            tabella.Rows.Add(True, codici(i), n, d, CalcolaPotenzaBaseUNI8980(coefficienti, n, d))
        Next
        ' Select with no filter returns every row of the table.
        Return tabella.Select()
    End Function

    <Fact>
    Public Sub QuattroRigheDiUnaSezioneRestituisconoICoefficienti()
        Dim noti As Decimal() = {0D, 0.0006909D, 0.0196961D, 0.00000000000001088D, 0.0000831D}
        Dim trovati(4) As Decimal
        Esegui(Sub() Assert.True(CalcolaCoefficientiUNI8980(Righe({"TRAA", "TRAA", "TRAA", "TRAA"}, noti), trovati)))
        For i = 1 To 4
            ' Index 0 is left unchecked. Each other coefficient must be within 2% of the known
            ' one; for example, 0.0007 found against 0.0006909 is a ratio of about 1.013, which
            ' passes.
            Assert.InRange(CDbl(trovati(i) / noti(i)), 0.98, 1.02)
        Next
    End Sub

    <Fact>
    Public Sub RigheDiSezioniDiverseSonoRifiutate()
        Dim coefficienti As Decimal() = {0D, 0.0006909D, 0.0196961D, 0.00000000000001088D, 0.0000831D}
        Dim trovati(4) As Decimal
        ' The third row has a different section code, so the fit must refuse the set.
        Esegui(Sub() Assert.False(CalcolaCoefficientiUNI8980(Righe({"TRAA", "TRAA", "TRAB", "TRAA"}, coefficienti), trovati)))
        ' On refusal, every output slot must still be zero.
        Assert.All(trovati, Sub(c) Assert.Equal(0D, c))
    End Sub
End Class
