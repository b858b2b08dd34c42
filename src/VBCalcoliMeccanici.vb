''' <summary>
''' Provides mechanical helpers: shaft speed in rpm to angular velocity, millimetres to whole inches
''' plus a sixty-fourth fraction, and a per-section count of the belt results in
''' DSCinghie.RisultatiCinghia, written to RisultatoRaggruppato. The routines share no state of
''' their own.
''' </summary>
Module VBCalcoliMeccanici

    ''' <summary>
    ''' Converts revolutions per minute to radians per second by multiplying by 2π/60, so 60 rpm
    ''' gives about 6.283; zero or negative speeds return 0.
    ''' </summary>
    Friend Function VelocitaAngolare(ByVal numerogiri As Single) As Single
        Dim VaNgtmp As Single
        VaNgtmp = numerogiri
        If VaNgtmp <= 0 Then
            VelocitaAngolare = 0
            Exit Function
        End If
        VelocitaAngolare = (2 * System.Math.PI * VaNgtmp) / 60
    End Function

    Friend Sub MillimetriInPollici(ByRef ValoreInmm As Integer, ByRef PolliciInteri As String, ByRef PolliciFrazione As String)
        Dim MMResidui, tmp1 As Single
        Dim tmpFloor As Integer
        Dim tmp As Single
        tmp = ValoreInmm / 25.4
        ' Math.Floor keeps the whole inches, so 26 mm (1.0236 in) gives 1 with a remainder of
        ' 0.0236 in, which times 64 rounds to 2 and yields "1/32".
        tmpFloor = CInt(Math.Floor(ValoreInmm / 25.4))
        tmp1 = Math.Round(tmp - tmpFloor, 4)
        MMResidui = Math.Round(tmp1 * 25.4, 4)
        PolliciInteri = tmpFloor.ToString.Trim
        ' The fraction is rounded to the nearest sixty-fourth (1/64" is 0.3968 mm); only 1/64, 1/32
        ' and 3/64 set PolliciFrazione, any other value leaves it unchanged.
        Select Case Math.Round(tmp1 * 64)
            Case 1
                PolliciFrazione = "1/64"
            Case 2
                PolliciFrazione = "1/32"
            Case 3
                PolliciFrazione = "3/64"

        End Select
    End Sub
    Friend Sub ContaRisultati()
        ' Cleared first so repeated calls rebuild the summary instead of appending to old rows.
        DSCinghie.RisultatoRaggruppato.Clear()

        Dim numrecordsTotali As DataRow

        ' Every section type with a result gets a row, so these counts add up to the "Tutte" total.
        Dim Raggruppo = From Number In DSCinghie.RisultatiCinghia _
        Group By Key = Number.NomeTipoSezione Into Group _
        Select NomeTipoSezione = Key, numbersCount = Group.Count()

        Dim RisultatoDr As DataRow

        For Each Risultato In Raggruppo
            RisultatoDr = DSCinghie.RisultatoRaggruppato.NewRow
            RisultatoDr("NomeSezione") = Risultato.NomeTipoSezione
            RisultatoDr("Numero") = Risultato.numbersCount
            DSCinghie.RisultatoRaggruppato.Rows.Add(RisultatoDr)
        Next
        numrecordsTotali = DSCinghie.RisultatoRaggruppato.NewRow
        numrecordsTotali("NomeSezione") = "Tutte"
        numrecordsTotali("Numero") = DSCinghie.RisultatiCinghia.Rows.Count
        DSCinghie.RisultatoRaggruppato.Rows.Add(numrecordsTotali)
        ' DataSet.AcceptChanges marks the rows of every table in DSCinghie as unchanged, not only
        ' the new summary rows.
        DSCinghie.AcceptChanges()

    End Sub
End Module
